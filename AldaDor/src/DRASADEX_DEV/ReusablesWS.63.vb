' Client-side proxy calls for a SOAP web service that manages RMA causes and reasons, ticket
' e-mail rules, a user list, contracts and contract files. Most operations come as three members:
' a synchronous method that calls Invoke and blocks, and a Begin/End pair that runs the same call
' through BeginInvoke and later collects it with EndInvoke. Arguments go out as an object array in
' the operation's parameter order. The reply comes back as an object array: slot 0 holds the
' return value when there is one, and the ByRef values follow in declaration order. The methods
' share only the inherited protocol settings, such as the endpoint URL. The one ordering rule is
' that each End call must receive the IAsyncResult produced by its matching Begin call.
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
        ''' Starts an RMACauseSave call and returns at once. strMessage is ByVal here because an
        ''' asynchronous start cannot write back into the caller's variable. The server's value for
        ''' it is only available later through EndRMACauseSave.
        ''' </summary>
        Public Function BeginRMACauseSave(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strRMACause As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback, when given, runs once the response has arrived. asyncState is handed
            ' back unchanged on the returned IAsyncResult so the caller can tell concurrent calls
            ' apart.
            Return Me.BeginInvoke("RMACauseSave", New Object() {strAccessCode, lngRMACauseID, strRMACause, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call begun by BeginRMACauseSave completes. A SOAP fault or transport
        ''' error from that call is thrown from here, not from the Begin method.
        ''' </summary>
        Public Sub EndRMACauseSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so slot 0 of the reply is its single ByRef
            ' output, strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation in the tempuri.org namespace, with each parameter as a child element. The
        ''' first URI is sent as the SOAPAction header, so it must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMACauseDelete(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is ByRef, so its current value is also serialized into the request before
            ' the reply value overwrites it.
            Dim results() As Object = Me.Invoke("RMACauseDelete", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername})
            ' CType on a missing reply element gives Nothing, so callers can see strMessage set to
            ' Nothing rather than left at their own value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same request as RMACauseDelete but with strMessage passed ByVal. BeginInvoke locates its
        ''' SOAP attributes through the name string "RMACauseDelete". Renaming that synchronous
        ''' method or reordering its parameters therefore has to be mirrored here and in the array
        ''' below.
        ''' </summary>
        Public Function BeginRMACauseDelete(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMACauseDelete", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The asyncResult must come from BeginRMACauseDelete. EndInvoke waits if the call is still
        ''' running.
        ''' </summary>
        Public Sub EndRMACauseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Requests one page of RMA reasons bounded by intStartRec and intEndRec. The status
        ''' filter, filterDynamic text and sort column/direction strings are passed through as
        ''' given; nothing here checks or combines them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMAReasonGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are both ByRef and both travel in the request with
            ' their current values, even though their useful values come from the reply.
            Dim results() As Object = Me.Invoke("RMAReasonGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout: slot 0 is the DataTable return value, slot 1 is intTotalRecCount and
            ' slot 2 is strMessage. A reply of {table, 57, msg} sets intTotalRecCount to 57
            ' independently of how many rows the table holds. If the element is absent,
            ' CType(Nothing, Integer) yields 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is rebuilt from the schema and rows in the reply. If the reply carries
            ' none, the cast gives Nothing, which callers binding a grid need to handle.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage become ByVal inputs here. Their reply values are read by
        ''' EndRMAReasonGridView, not by this method.
        ''' </summary>
        Public Function BeginRMAReasonGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMAReasonGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Applies the same slot mapping as the synchronous method: table in 0, total count in 1,
        ''' message in 2.
        ''' </summary>
        Public Function EndRMAReasonGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the record for one RMA reason id as a DataTable and reports the service's
        ''' message through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMAReasonDetail(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RMAReasonDetail", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername})
            ' The return value occupies slot 0, which pushes strMessage to slot 1. This differs
            ' from the Sub-style calls, where strMessage is in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts RMAReasonDetail asynchronously; the table and message are read by
        ''' EndRMAReasonDetail.
        ''' </summary>
        Public Function BeginRMAReasonDetail(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMAReasonDetail", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors RMAReasonDetail's mapping: slot 1 to strMessage, slot 0 returned as the
        ''' DataTable.
        ''' </summary>
        Public Function EndRMAReasonDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends an RMA reason id and text to be saved. Unlike TicketEmailRuleSave and
        ''' ContractSave, the id is ByVal here, so no id is read back from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMAReasonSave(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strRMAReason As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("RMAReasonSave", New Object() {strAccessCode, lngRMAReasonID, strRMAReason, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef output, so it sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of RMAReasonSave; the message is collected by EndRMAReasonSave.
        ''' </summary>
        Public Function BeginRMAReasonSave(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strRMAReason As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMAReasonSave", New Object() {strAccessCode, lngRMAReasonID, strRMAReason, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRMAReasonSave; any fault from the call surfaces
        ''' here.
        ''' </summary>
        Public Sub EndRMAReasonSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one RMA reason by id; the service's reply text comes back through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMAReasonDelete(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The argument array order must match the parameter order of this method, since Invoke
            ' serializes by position against that signature.
            Dim results() As Object = Me.Invoke("RMAReasonDelete", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts RMAReasonDelete without blocking; strMessage is only an input here.
        ''' </summary>
        Public Function BeginRMAReasonDelete(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMAReasonDelete", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads strMessage from slot 0, matching the synchronous Sub, which has no return value.
        ''' </summary>
        Public Sub EndRMAReasonDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged grid fetch for ticket e-mail rules. It has the same paging, filtering and sorting
        ''' parameters, and the same reply layout, as RMAReasonGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketEmailRuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketEmailRuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total record count and slot 2 the message. Swapping these indexes
            ' would put the message into an Integer and fail the cast.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TicketEmailRuleGridView; intTotalRecCount and strMessage are sent
        ''' as plain input values.
        ''' </summary>
        Public Function BeginTicketEmailRuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three reply slots as TicketEmailRuleGridView.
        ''' </summary>
        Public Function EndTicketEmailRuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one ticket e-mail rule by id as a DataTable together with the service's message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketEmailRuleDetail(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketEmailRuleDetail", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername})
            ' As with every DataTable-returning call here, the message follows the return value in
            ' slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts TicketEmailRuleDetail; results are collected by EndTicketEmailRuleDetail.
        ''' </summary>
        Public Function BeginTicketEmailRuleDetail(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRuleDetail", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 goes to strMessage and slot 0 is cast to the returned DataTable.
        ''' </summary>
        Public Function EndTicketEmailRuleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a ticket e-mail rule built from a ticket type string and category, location and
        ''' user ids. The rule id is ByRef, so the value the service returns replaces the caller's
        ''' variable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketEmailRuleSave(ByVal strAccessCode As String, ByRef lngTicketEmailRuleID As Long, ByVal strTicketType As String, ByVal intCategoryID As Integer, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngTicketEmailRuleID is sent with its current value and then overwritten from the
            ' reply.
            Dim results() As Object = Me.Invoke("TicketEmailRuleSave", New Object() {strAccessCode, lngTicketEmailRuleID, strTicketType, intCategoryID, intLocationID, intUserID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, slot 0 is the id and slot 1 is the message. Passing 7 and
            ' receiving {42, msg} leaves lngTicketEmailRuleID at 42.
            lngTicketEmailRuleID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The id is ByVal here, so the caller's variable is not updated until it is passed to
        ''' EndTicketEmailRuleSave.
        ''' </summary>
        Public Function BeginTicketEmailRuleSave(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByVal strTicketType As String, ByVal intCategoryID As Integer, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRuleSave", New Object() {strAccessCode, lngTicketEmailRuleID, strTicketType, intCategoryID, intLocationID, intUserID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the reply's id (slot 0) and message (slot 1) into the caller's variables,
        ''' mirroring TicketEmailRuleSave.
        ''' </summary>
        Public Sub EndTicketEmailRuleSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketEmailRuleID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketEmailRuleID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one ticket e-mail rule by id and passes the service's reply text back through
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketEmailRuleDelete(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is ByRef and is sent along with the id and the module, page and user
            ' names.
            Dim results() As Object = Me.Invoke("TicketEmailRuleDelete", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts TicketEmailRuleDelete asynchronously.
        ''' </summary>
        Public Function BeginTicketEmailRuleDelete(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRuleDelete", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds strMessage because the operation returns nothing else.
        ''' </summary>
        Public Sub EndTicketEmailRuleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns the service's user list as a DataTable. No id or filter is sent, only the access
        ''' code and the caller-identifying strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUsersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUsersList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetUsersList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage comes from slot 1 because the DataTable occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetUsersList.
        ''' </summary>
        Public Function BeginGetUsersList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUsersList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with BeginGetUsersList; maps the slots the same way as GetUsersList.
        ''' </summary>
        Public Function EndGetUsersList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a contract. From and to dates travel as strings with no parsing or validation
        ''' here, so their format is whatever the caller supplies. lngContractID is ByRef and is
        ''' replaced by the id in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractSave(ByVal strAccessCode As String, ByRef lngContractID As Long, ByVal strFromDate As String, ByVal strToDate As String, ByVal intCompanyID As Integer, ByVal intLocationID As Integer, ByVal intWarehouseID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Fifteen arguments are sent in declaration order; inserting a parameter means
            ' updating this array in the same position.
            Dim results() As Object = Me.Invoke("ContractSave", New Object() {strAccessCode, lngContractID, strFromDate, strToDate, intCompanyID, intLocationID, intWarehouseID, strContactName, strContactPhone, strContactEmail, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is the contract id and slot 1 the message. CType(Nothing, Long) would give 0
            ' if the reply lacked the id.
            lngContractID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The contract id and message are ByVal inputs here; their reply values come from
        ''' EndContractSave.
        ''' </summary>
        Public Function BeginContractSave(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strFromDate As String, ByVal strToDate As String, ByVal intCompanyID As Integer, ByVal intLocationID As Integer, ByVal intWarehouseID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractSave", New Object() {strAccessCode, lngContractID, strFromDate, strToDate, intCompanyID, intLocationID, intWarehouseID, strContactName, strContactPhone, strContactEmail, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the returned contract id and message into the caller's variables.
        ''' </summary>
        Public Sub EndContractSave(ByVal asyncResult As System.IAsyncResult, ByRef lngContractID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngContractID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Uploads one contract file. The XmlElement attribute makes the byte array travel as
        ''' base64 text inside the SOAP body, so a 3-byte array {1, 2, 3} is sent as AQID. The S3
        ''' path string is passed through as given. The Boolean result and strMessage come from the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractFileSave(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("ContractFileSave", New Object() {strAccessCode, intContractID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName})
            ' The Boolean return is in slot 0 and the message in slot 1. A missing return element
            ' would cast to False.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The byte array is passed as-is; the base64 handling comes from the attribute on
        ''' ContractFileSave's parameter, which BeginInvoke uses through the method name.
        ''' </summary>
        Public Function BeginContractFileSave(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractFileSave", New Object() {strAccessCode, intContractID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from slot 0 after setting strMessage from slot 1.
        ''' </summary>
        Public Function EndContractFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes one contract file by its file id; the only output is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractFileDelete(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The file id is sent as a Long, unlike the Integer contract id used by
            ' ContractFileSave.
            Dim results() As Object = Me.Invoke("ContractFileDelete", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ContractFileDelete asynchronously; strMessage is input only.
        ''' </summary>
        Public Function BeginContractFileDelete(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractFileDelete", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' strMessage is read from slot 0, since the operation has no return value.
        ''' </summary>
        Public Sub EndContractFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches one contract file's record as a DataTable by file id. The table is returned
        ''' exactly as deserialized from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContractFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContractFile(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetContractFile", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the DataTable return value, so it is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetContractFile; the table arrives through EndGetContractFile.
        ''' </summary>
        Public Function BeginGetContractFile(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetContractFile", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching BeginGetContractFile call finishes, then applies the same slot
        ''' mapping as GetContractFile.
        ''' </summary>
        Public Function EndGetContractFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

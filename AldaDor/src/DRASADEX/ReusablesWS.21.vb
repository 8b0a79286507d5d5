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
        ''' Each synchronous method carries the SOAP action and the wrapped-literal binding. The
        ''' Begin and End pairs have no attribute of their own; they reuse this metadata through the
        ''' method name passed to BeginInvoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupportTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupportTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke looks up this method by the name string, so the string must equal the VB
            ' method name. The array must list every parameter in declaration order, ByRef ones
            ' included, because arguments are matched by position.
            Dim results() As Object = Me.Invoke("DashboardSupportTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            ' The response array holds the return value at index 0, then each ByRef parameter in
            ' declaration order, so strMessage is index 1 here. Adding a ByRef parameter ahead of
            ' it would shift this index.
            strMessage = CType(results(1),String)
            ' If the reply carries no table, results(0) is Nothing and CType passes Nothing
            ' through, so callers must handle a missing table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is taken ByVal because an asynchronous start cannot write back. Its current
        ''' value is still sent in the request, and the server's value reaches the caller only
        ''' through EndDashboardSupportTickets.
        ''' </summary>
        Public Function BeginDashboardSupportTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The object array here must match the synchronous Invoke array element for element,
            ' since both build the same request. BeginInvoke returns at once, and the IAsyncResult
            ' it gives back must later be passed to EndDashboardSupportTickets to get the table.
            ' If a callback is supplied, it runs when the call completes, and asyncState is
            ' carried on the result's AsyncState.
            Return Me.BeginInvoke("DashboardSupportTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The index read here must stay in step with the synchronous method, since both unpack the
        ''' same response layout.
        ''' </summary>
        Public Function EndDashboardSupportTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the call completes and raises any exception the call
            ' produced, so failures surface here rather than at BeginDashboardSupportTickets.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Under Option Strict Off, CType of a Nothing element yields Nothing for a String, so
            ' a reply without a message leaves strMessage as Nothing rather than an empty string.
            strMessage = CType(results(1),String)
            ' strMessage is assigned before the table is returned, so a caller that gets the table
            ' back also has the server's message in its variable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' With wrapped literal binding, each VB parameter name becomes the XML element name in the
        ''' request. Renaming a parameter therefore changes what the server receives, not only the
        ''' local code. Renaming the method means updating the name string in Invoke and BeginInvoke
        ''' as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardRTINet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardRTINet(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request layout is identical to DashboardSupportTickets: access code, Long
            ' duration, message, module, page and user. Only the operation name differs.
            Dim results() As Object = Me.Invoke("DashboardRTINet", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            ' The single ByRef output sits at index 1, right after the return value at index 0.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing, as in the other dashboard calls.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request starts in the background and this returns immediately. With no callback, the
        ''' caller must still call EndDashboardRTINet, which waits for completion.
        ''' </summary>
        Public Function BeginDashboardRTINet(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name here must match the one used in DashboardRTINet, because
            ' BeginInvoke finds the binding metadata by that name.
            Return Me.BeginInvoke("DashboardRTINet", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must be the value returned by BeginDashboardRTINet. Its response is unpacked
        ''' with the RTINet layout, so a result from another Begin call does not belong here.
        ''' </summary>
        Public Function EndDashboardRTINet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any SOAP fault or transport failure from the background call is raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This attribute starts the group of operations that take no duration argument, so their
        ''' request has five elements rather than six.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenSupportTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenSupportTickets(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The open-ticket operations take no duration, so strMessage sits one position earlier
            ' in the request. It is still index 1 in the reply, because only the return value
            ' precedes it there.
            Dim results() As Object = Me.Invoke("DashboardOpenSupportTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is still read from index 1, as in the six-argument operations.
            strMessage = CType(results(1),String)
            ' The table is at index 0 regardless of how many inputs were sent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The parameter list mirrors DashboardOpenSupportTickets, with strMessage ByVal and the
        ''' two async arguments appended.
        ''' </summary>
        Public Function BeginDashboardOpenSupportTickets(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five-element array must keep the same order as the synchronous call.
            Return Me.BeginInvoke("DashboardOpenSupportTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call started by BeginDashboardOpenSupportTickets and delivers both the
        ''' message and the table.
        ''' </summary>
        Public Function EndDashboardOpenSupportTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index matches the synchronous method, because both read the same response
            ' layout.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Wave tickets follow the six-argument dashboard shape, with the Long duration in second
        ''' position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardWaveTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardWaveTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The duration is passed as a Long, so it is written as a 64-bit integer element.
            Dim results() As Object = Me.Invoke("DashboardWaveTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            ' The server's message replaces whatever the caller passed in strMessage.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like the other Begin methods, strMessage is taken ByVal here, and the reply is collected
        ''' by EndDashboardWaveTickets.
        ''' </summary>
        Public Function BeginDashboardWaveTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardWaveTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the wave-ticket call finishes if it has not already done so.
        ''' </summary>
        Public Function EndDashboardWaveTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A missing table is returned as Nothing, so callers must check it before binding.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The open-wave variant takes no duration and uses the five-argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenWaveTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenWaveTickets(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Arguments go in declaration order: access code, message, module, page, user.
            Dim results() As Object = Me.Invoke("DashboardOpenWaveTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The two trailing async arguments are not part of the request. Only the five-element
        ''' array is sent.
        ''' </summary>
        Public Function BeginDashboardOpenWaveTickets(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardOpenWaveTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply of BeginDashboardOpenWaveTickets with the same indexes as the
        ''' synchronous call.
        ''' </summary>
        Public Function EndDashboardOpenWaveTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardDemand is a six-argument operation with a Long duration, like the
        ''' support-ticket dashboard.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDemand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDemand(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order decides which value lands in which parameter, so swapping two String
            ' arguments here would compile but send them to the wrong elements.
            Dim results() As Object = Me.Invoke("DashboardDemand", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape as DashboardDemand, plus the callback and state.
        ''' </summary>
        Public Function BeginDashboardDemand(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardDemand", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The demand reply is read as the table at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndDashboardDemand(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardDemandStatus takes no duration and uses the five-argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDemandStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDemandStatus(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent with whatever value the caller holds, because the ByRef parameter
            ' is also an input element.
            Dim results() As Object = Me.Invoke("DashboardDemandStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin for the status call. The message sent is the value passed here.
        ''' </summary>
        Public Function BeginDashboardDemandStatus(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardDemandStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Delivers the status table and the server's message once the background call has
        ''' finished.
        ''' </summary>
        Public Function EndDashboardDemandStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation takes an Integer type code in the second position, where the dashboard
        ''' calls take a Long duration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipReasonList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipReasonList(ByVal strAccessCode As String, ByVal intType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intType is declared Integer, so it is serialized as a 32-bit integer element.
            ' Changing its VB type would change the schema type sent.
            Dim results() As Object = Me.Invoke("SKURelationshipReasonList", New Object() {strAccessCode, intType, strMessage, strModuleName, strPageName, strUserName})
            ' As elsewhere, the single ByRef message is read from index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intType stays ByVal, so only strMessage differs from the synchronous signature.
        ''' </summary>
        Public Function BeginSKURelationshipReasonList(ByVal strAccessCode As String, ByVal intType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURelationshipReasonList", New Object() {strAccessCode, intType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the list table and writes the server's message to the caller's variable.
        ''' </summary>
        Public Function EndSKURelationshipReasonList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This paged grid operation has two ByRef outputs, so its response carries three values:
        ''' the table, the total count and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipNotesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipNotesGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKURelationshipID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with the request as well as read back, since a ByRef
            ' parameter is both an input and an output element of the wrapped message.
            Dim results() As Object = Me.Invoke("SKURelationshipNotesGridView", New Object() {strAccessCode, intStartRec, intEndRec, intSKURelationshipID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters, the total count comes back at index 1 and the message at
            ' index 2, following their order in the signature.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2 because the count, declared earlier, takes index 1.
            strMessage = CType(results(2),String)
            ' The table is always index 0, however many ByRef outputs follow it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The twelve request values include the current intTotalRecCount and strMessage, in the
        ''' same positions as the synchronous call.
        ''' </summary>
        Public Function BeginSKURelationshipNotesGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKURelationshipID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here, so their replies are available only
            ' from EndSKURelationshipNotesGridView.
            Return Me.BeginInvoke("SKURelationshipNotesGridView", New Object() {strAccessCode, intStartRec, intEndRec, intSKURelationshipID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs are ByRef here, so the caller receives the count and the message together
        ''' with the table.
        ''' </summary>
        Public Function EndSKURelationshipNotesGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Under Option Strict Off, a Nothing element converts to 0 for an Integer, so a reply
            ' without a count reads as zero records.
            intTotalRecCount = CType(results(1),Integer)
            ' The index must stay 2 to match EndInvoke's layout: return value, then ByRef outputs
            ' in signature order.
            strMessage = CType(results(2),String)
            ' The page of rows is returned last, after both outputs are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The start and end dates travel as strings, so this proxy does no date parsing or
        ''' validation; their format is left to the caller and the server. The last parameter is
        ''' spelled strUsername, unlike strUserName elsewhere. XML element names are case sensitive,
        ''' so changing its casing would change the element sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComplianceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComplianceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' intDurationID is an Integer here, while the dashboard methods pass lngDurationID as
            ' a Long. Each declared type fixes the XML schema type of its element, so it has to
            ' match what the server declares.
            Dim results() As Object = Me.Invoke("ComplianceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' The count is read before the message only by convention; what matters is that index
            ' 1 is the count and index 2 is the message, matching signature order.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count, at index 2.
            strMessage = CType(results(2),String)
            ' The table comes back at index 0. The count at index 1 gives the total across all
            ' pages, while the table holds the requested page.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The fourteen request values keep the synchronous order, including the strUsername
        ''' spelling.
        ''' </summary>
        Public Function BeginComplianceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match ComplianceGridView so that BeginInvoke picks up its
            ' binding.
            Return Me.BeginInvoke("ComplianceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the compliance grid call and fills the count, the message and the table.
        ''' </summary>
        Public Function EndComplianceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing count reads as 0, as in the notes grid.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' LengthUOMList uses the five-argument shape with no filter, so it returns the whole list
        ''' in one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LengthUOMList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LengthUOMList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five request elements in declaration order. The reply holds the table and the
            ' message.
            Dim results() As Object = Me.Invoke("LengthUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of LengthUOMList. The message is collected at the End call.
        ''' </summary>
        Public Function BeginLengthUOMList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LengthUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two-element reply as the synchronous method.
        ''' </summary>
        Public Function EndLengthUOMList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The _WithLog variant takes one SystemAuditModel in place of the access code, message,
        ''' module, page and user strings. That model is serialized as a single complex element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LengthUOMList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LengthUOMList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The audit model is the only argument, so the returned model is the single ByRef
            ' output at index 1.
            Dim results() As Object = Me.Invoke("LengthUOMList_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable ends up pointing at a new object deserialized from the
            ' response. References held to the model that was passed in do not see the server's
            ' changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The unit list table is at index 0, before the model.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only the model is sent, so the request holds a single element.
        ''' </summary>
        Public Function BeginLengthUOMList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is taken ByVal because the asynchronous start cannot return it; the
            ' updated model is available only from EndLengthUOMList_WithLog.
            Return Me.BeginInvoke("LengthUOMList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model reference with the one deserialized from the reply, then
        ''' returns the table.
        ''' </summary>
        Public Function EndLengthUOMList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the reply has no model element, the caller's variable is set to Nothing.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' WeightUOMList mirrors LengthUOMList with the same five-argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WeightUOMList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WeightUOMList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request order: access code, message, module, page, user.
            Dim results() As Object = Me.Invoke("WeightUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message replaces the caller's value at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form. All of its values are sent now, and the outputs come from EndWeightUOMList.
        ''' </summary>
        Public Function BeginWeightUOMList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WeightUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the weight list reply with the same indexes as the synchronous call.
        ''' </summary>
        Public Function EndWeightUOMList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Weight-list counterpart of LengthUOMList_WithLog, with a single audit-model parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WeightUOMList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WeightUOMList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Same layout as LengthUOMList_WithLog: the table at index 0 and the returned audit
            ' model at index 1.
            Dim results() As Object = Me.Invoke("WeightUOMList_WithLog", New Object() {objSystemAuditModel})
            ' As with the length list, this replaces the caller's reference rather than updating
            ' the object passed in.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The table at index 0 is returned after the model has been reassigned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is ByVal here, and the updated one comes back only through
        ''' EndWeightUOMList_WithLog.
        ''' </summary>
        Public Function BeginWeightUOMList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WeightUOMList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns the deserialized model to the caller's variable, then returns the table.
        ''' </summary>
        Public Function EndWeightUOMList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' MeasurementSystemList is another five-argument list call with no filter or paging.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MeasurementSystemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MeasurementSystemList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five values must stay in declaration order, because elements are matched by
            ' position.
            Dim results() As Object = Me.Invoke("MeasurementSystemList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request as MeasurementSystemList, started asynchronously.
        ''' </summary>
        Public Function BeginMeasurementSystemList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MeasurementSystemList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the measurement system table and the server's message.
        ''' </summary>
        Public Function EndMeasurementSystemList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This Sub returns no table. Its only outputs are the ByRef intMovements and strMessage.
        ''' The coordinates are sent as strings, so any numeric format is left to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementSaveCoordinates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementSaveCoordinates(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByRef intMovements As Integer, ByVal bolSkip As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The current value of intMovements is sent with the request, since ByRef parameters
            ' travel both ways.
            Dim results() As Object = Me.Invoke("TrailerMovementSaveCoordinates", New Object() {strAccessCode, intTrailerID, strXCoordinate, strYCoordinate, intMovements, bolSkip, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, index 0 is the first ByRef parameter, intMovements, and
            ' strMessage follows at index 1. Turning this Sub into a Function would shift both by
            ' one.
            intMovements = CType(results(0),Integer)
            ' The message is at index 1 here, not 2, because this Sub has no return value ahead of
            ' the outputs.
            strMessage = CType(results(1),String)
        End Sub
        
    End Class
    
End Namespace

' Client-side SOAP proxy methods for a web service that covers project invoice time, invoices,
' ticket time, user rates and lost-analysis grids. Each operation comes in two forms. One is a
' blocking method built on Invoke. The other is a Begin/End pair that splits the same call across
' BeginInvoke and EndInvoke. All of these are inherited from SoapHttpClientProtocol, so they share
' that instance's URL, credentials and timeout. Arguments go out as an object array in declared
' parameter order, and replies come back as an object array whose first slot holds the return
' value, if any, followed by each ByRef parameter in order. Every operation returns strMessage
' through a ByRef, and an End method must be given the IAsyncResult from its own Begin call.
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
        ''' Finishes an asynchronous Projects_TimeGridView call. The operation has a DataTable
        ''' result and one ByRef, strMessage, so the table sits in slot 0 and the message in slot 1.
        ''' </summary>
        Public Overloads Function EndProjects_TimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply arrives if the call is still running, and it throws
            ' any fault raised during the call here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With Option Strict Off, CType on an Object slot uses VB conversion rules rather than
            ' a plain cast. A Nothing slot becomes Nothing for String and DataTable, 0 for Integer
            ' and False for Boolean.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking call to Projects_InvoiceTimeGridView. The attribute selects document/literal
        ''' wrapped messages, so each parameter is written as a child element named after the
        ''' parameter inside a wrapper named after the operation. Renaming or retyping a parameter
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_InvoiceTimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_InvoiceTimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's serialization metadata by the name string and maps the
            ' array onto the declared parameters by position. The array must therefore hold
            ' exactly these twelve values in signature order. ByRef values such as
            ' intTotalRecCount and strMessage are sent with the request as well as read back.
            Dim results() As Object = Me.Invoke("Projects_InvoiceTimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array puts the return value first and then the ByRef parameters in
            ' declared order: results(0) is the table, results(1) the count and results(2) the
            ' message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. The ByRef parameters become ByVal here
        ''' because their returned values can only be read through the End method, but the values
        ''' given are still sent. The callback runs on completion, and asyncState comes back through
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginProjects_InvoiceTimeGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke reads the metadata of the synchronous Projects_InvoiceTimeGridView by
            ' name, so this array must follow that method's parameter order. The callback and
            ' asyncState stay outside the array.
            Return Me.BeginInvoke("Projects_InvoiceTimeGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginProjects_InvoiceTimeGridView on this proxy and
        ''' writes the count and message into the caller's variables.
        ''' </summary>
        Public Overloads Function EndProjects_InvoiceTimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call, with the count at 1 and the message at 2.
            ' Keeping these indexes matched to the signature order is what makes each value land
            ' in the right variable.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking save for a project's invoice. strTickets and strValues are sent as single
        ''' strings, with no parsing or checking on this side. As a Sub it returns nothing, so only
        ''' the ByRef message comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_InvoiceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Projects_InvoiceSave(ByVal strAccessCode As String, ByVal intProjectID As Integer, ByVal strTickets As String, ByVal strValues As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eight values in signature order. intProjectID is declared Integer here, so it is
            ' serialized as an int element even though the grid calls declare their project ID as
            ' Long.
            Dim results() As Object = Me.Invoke("Projects_InvoiceSave", New Object() {strAccessCode, intProjectID, strTickets, strValues, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the reply array starts with the first ByRef parameter. The
            ' message is therefore at slot 0 rather than 1, and the array has one element.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of the invoice save. strMessage is passed by value and its returned
        ''' text is only available through EndProjects_InvoiceSave.
        ''' </summary>
        Public Function BeginProjects_InvoiceSave(ByVal strAccessCode As String, ByVal intProjectID As Integer, ByVal strTickets As String, ByVal strValues As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_InvoiceSave", New Object() {strAccessCode, intProjectID, strTickets, strValues, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save begun by BeginProjects_InvoiceSave, blocking if it is still running
        ''' and rethrowing any failure.
        ''' </summary>
        Public Overloads Sub EndProjects_InvoiceSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 again, because a Sub has no return value ahead of its ByRef parameters.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Blocking invoice grid for one project. Unlike the invoice time grid, it has no
        ''' total-count parameter, so the paging and sort values go out but only the table and
        ''' message come back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_InvoicesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_InvoicesGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eleven values. The absence of a count means strMessage follows sortdir directly.
            Dim results() As Object = Me.Invoke("Projects_InvoicesGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' Without a count slot, results(1) is the message. Copying the count-based layout from
            ' the calls above would read the wrong slot.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the invoice grid, taking the same eleven values plus the callback
        ''' and state.
        ''' </summary>
        Public Function BeginProjects_InvoicesGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_InvoicesGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginProjects_InvoicesGridView. Only the message is written back, from slot 1.
        ''' </summary>
        Public Overloads Function EndProjects_InvoicesGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking time grid for one ticket. strTicketType is sent next to lngTicketID as a plain
        ''' string that this code does not check. A paged table and a total count come back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tickets_TimeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strTicketType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values. strTicketType sits between the ticket ID and intStartRec, and the
            ' array has to mirror that position. A shifted array would put values under the wrong
            ' element names or fail when a string meets an int slot.
            Dim results() As Object = Me.Invoke("Tickets_TimeGridView", New Object() {strAccessCode, lngTicketID, strTicketType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is at slot 1 and the message at slot 2, following the return value in slot
            ' 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the ticket time grid. intTotalRecCount and strMessage are passed
        ''' by value here and read back only in the End method.
        ''' </summary>
        Public Function BeginTickets_TimeGridView(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strTicketType As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tickets_TimeGridView", New Object() {strAccessCode, lngTicketID, strTicketType, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginTickets_TimeGridView and fills both the count and the message from the
        ''' reply.
        ''' </summary>
        Public Overloads Function EndTickets_TimeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking save of a user rate. dblRate is declared Decimal, so it is serialized as an XML
        ''' decimal and keeps exact fractional digits; for example, 12.75 goes out as 12.75 with no
        ''' binary rounding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRateSave(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strRateDescription As String, ByVal dblRate As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eight values in signature order, with lngUserRateID sent as a long element.
            Dim results() As Object = Me.Invoke("UserRateSave", New Object() {strAccessCode, lngUserRateID, strRateDescription, dblRate, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub, so the single ByRef message is the whole reply array at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the rate save. The returned message is reached only through
        ''' EndUserRateSave.
        ''' </summary>
        Public Function BeginUserRateSave(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strRateDescription As String, ByVal dblRate As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateSave", New Object() {strAccessCode, lngUserRateID, strRateDescription, dblRate, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginUserRateSave. The message sits at slot 0 because there is no return
        ''' value.
        ''' </summary>
        Public Overloads Sub EndUserRateSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Blocking paged grid of user rates. Here intStatusFilterID comes after the paging bounds,
        ''' whereas the project and ticket grids place their ID before them. The array must follow
        ''' this method's own order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values, with intStatusFilterID fourth and intTotalRecCount and strMessage in
            ' the eighth and ninth positions.
            Dim results() As Object = Me.Invoke("UserRateGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds the table, then the count, then the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the rate grid. The count and message passed here go out with the
        ''' request, but their new values come only from EndUserRateGridView.
        ''' </summary>
        Public Function BeginUserRateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginUserRateGridView with the same three-slot reply layout as the blocking
        ''' form.
        ''' </summary>
        Public Overloads Function EndUserRateGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking fetch of one rate by lngUserRateID, returned as a DataTable. If the reply
        ''' carries no table, CType passes Nothing through, so callers need to check before reading
        ''' rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRateDetail(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six values. strMessage is the only ByRef, so the reply has the table and the
            ' message.
            Dim results() As Object = Me.Invoke("UserRateDetail", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at slot 1, right after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the rate detail fetch.
        ''' </summary>
        Public Function BeginUserRateDetail(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateDetail", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginUserRateDetail, returning the table from slot 0 and the message from slot
        ''' 1.
        ''' </summary>
        Public Overloads Function EndUserRateDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking delete of a user rate. It has no return value or success flag, so the message
        ''' written to strMessage is the only feedback this proxy gives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRateDelete(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six values matching the signature, with lngUserRateID second.
            Dim results() As Object = Me.Invoke("UserRateDelete", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 holds the message because the Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of the rate delete. Its outcome text is read only through
        ''' EndUserRateDelete.
        ''' </summary>
        Public Function BeginUserRateDelete(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateDelete", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginUserRateDelete. Any service fault surfaces here as an exception from
        ''' EndInvoke.
        ''' </summary>
        Public Overloads Sub EndUserRateDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Blocking list of user rates. No filter, paging or sort arguments are sent; only the
        ''' access code, the message and the three name strings are.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRateList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five values. strMessage is second in the array even though it is the only value read
            ' back.
            Dim results() As Object = Me.Invoke("UserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The table is at slot 0 and the message at slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the rate list.
        ''' </summary>
        Public Function BeginUserRateList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginUserRateList with the same two-slot reply.
        ''' </summary>
        Public Overloads Function EndUserRateList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as UserRateList but aimed at the WaveUserRateList operation. The two differ
        ''' only in the action in the attribute and the name string passed to Invoke, and both must
        ''' match this method's name for the metadata lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveUserRateList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveUserRateList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five values in the same order as UserRateList.
            Dim results() As Object = Me.Invoke("WaveUserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of WaveUserRateList. The name string here must equal the synchronous
        ''' method's name.
        ''' </summary>
        Public Function BeginWaveUserRateList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveUserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginWaveUserRateList, reading the table from slot 0 and the message from slot
        ''' 1.
        ''' </summary>
        Public Overloads Function EndWaveUserRateList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking delete of one ticket time entry by intTimeID and strTicketType. It returns a
        ''' Boolean from the service along with the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketTimeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketTimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Seven values. intTimeID is declared Integer, so it is serialized as an int element.
            Dim results() As Object = Me.Invoke("TicketTimeDelete", New Object() {strAccessCode, intTimeID, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The Boolean is at slot 0. If that slot is Nothing, CType yields False, so a missing
            ' value reads as a failed delete.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the ticket time delete. The Boolean result and message are reached
        ''' through EndTicketTimeDelete.
        ''' </summary>
        Public Function BeginTicketTimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketTimeDelete", New Object() {strAccessCode, intTimeID, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginTicketTimeDelete, filling the message from slot 1 and returning the
        ''' Boolean from slot 0.
        ''' </summary>
        Public Overloads Function EndTicketTimeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Blocking paged lost-analysis report filtered by category, owner, sub-owner and a date
        ''' range. strStartDate and strEndDate are sent as strings with no parsing on this side. The
        ''' parameter order differs from the other grids, with strUsername before strPageName and
        ''' filterDynamic last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intCategoryID As Integer, ByVal intOwnerID As Integer, ByVal intSubOwnerID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' Sixteen values that follow that unusual order exactly. Moving filterDynamic next to
            ' the sort values, as in the other calls, would shift every later element.
            Dim results() As Object = Me.Invoke("LostAnalysis", New Object() {strAccessCode, intStartRec, intEndRec, intCategoryID, intOwnerID, intSubOwnerID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' This operation names its count intTotalRows, but it occupies the same slot 1 as the
            ' counts above, with the message at slot 2.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the lost analysis. The array must match the synchronous
        ''' LostAnalysis signature, not the position of callback and asyncState.
        ''' </summary>
        Public Function BeginLostAnalysis(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intCategoryID As Integer, ByVal intOwnerID As Integer, ByVal intSubOwnerID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis", New Object() {strAccessCode, intStartRec, intEndRec, intCategoryID, intOwnerID, intSubOwnerID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginLostAnalysis and writes the row count and message back from slots 1 and
        ''' 2.
        ''' </summary>
        Public Overloads Function EndLostAnalysis(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking popup grid for lost-analysis commission. Here the time range is a single
        ''' strTimeFrame string rather than start and end dates, and filterDynamic comes right after
        ''' the paging bounds. strUserName is last, after strPageName, which is the reverse of
        ''' LostAnalysis.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Commission_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Commission_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fifteen values in signature order, with intTotalRows and strMessage in the eleventh
            ' and twelfth positions.
            Dim results() As Object = Me.Invoke("LostAnalysis_Commission_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is the table, then the row count, then the message.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the commission popup grid. intTotalRows and strMessage are sent by
        ''' value, and their returned values are read only through the End method.
        ''' </summary>
        Public Function BeginLostAnalysis_Commission_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Commission_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginLostAnalysis_Commission_RTIPopupGridView. It must receive that call's
        ''' IAsyncResult and fills the row count and message from slots 1 and 2.
        ''' </summary>
        Public Overloads Function EndLostAnalysis_Commission_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

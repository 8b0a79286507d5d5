' Turns a set of remote SOAP operations into typed methods on a SoapHttpClientProtocol subclass:
' ticket lists and grids, location relationship grid, detail, save and delete, a system log grid,
' and demand, dehire, exception and planning reports. Each operation has a blocking form that
' calls Invoke, and most also have a Begin/End pair that splits the same call over BeginInvoke and
' EndInvoke. Every form packs its arguments into an object array in the declared parameter order.
' The reply comes back as an object array whose slot 0 is the return value, followed by the ByRef
' values in declaration order. Those ByRef values, a status message and, for paged queries, a
' total row count, are sent to the server with their current contents and then overwritten from
' the reply. All calls go through the same instance, so they share the endpoint URL and other
' settings held by the base protocol class.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completes an asynchronous TicketApplicationList call, using the IAsyncResult returned
        ''' when that call was started; EndInvoke blocks until the reply has arrived and rethrows
        ''' any error raised during the call, so this method is where a failed request surfaces.
        ''' </summary>
        Public Function EndTicketApplicationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array uses the same layout as the blocking form: slot 0 is the returned
            ' table and slot 1 is the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message must come from slot 1 because slot 0 is reserved for the return value;
            ' swapping the indexes would throw an InvalidCastException at runtime, since a
            ' DataTable cannot be converted to String.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute sets the SOAP action and wraps all parameters in one document/literal
        ''' element named after the operation, in the given request and response namespaces; Invoke
        ''' finds this metadata through the method name passed as its first argument, so that string
        ''' and this method's name must stay the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSeverityList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TicketSeverityList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent with its current value because a ByRef parameter travels in both
            ' directions; the array must list the values in the same order as the method's
            ' parameters, since they are matched to the parameters by position.
            Dim results() As Object = Me.Invoke("TicketSeverityList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message returned by the server, replacing whatever the caller
            ' passed in.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts TicketSeverityList without blocking; strMessage is ByVal here because no reply
        ''' exists yet, and the returned message is only available through EndTicketSeverityList.
        ''' The optional callback runs once the call finishes, and asyncState comes back unchanged
        ''' through the IAsyncResult.
        ''' </summary>
        Public Function BeginTicketSeverityList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the attributed TicketSeverityList by this name, which is why
            ' the Begin method carries no SOAP attribute of its own.
            Return Me.BeginInvoke("TicketSeverityList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Each Begin call should be paired with one End call on its IAsyncResult; the ByRef
        ''' strMessage here receives what the blocking form would have written.
        ''' </summary>
        Public Function EndTicketSeverityList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged ticket query: start and end record numbers, a status filter, dynamic and system
        ''' filter strings, sort column and direction, preferred location and ticket type go to the
        ''' server, and the total number of matches comes back in intTotalRecCount along with the
        ''' rows of the requested page.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal SystemFilterValues As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal strTicketType As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fifteen values are sent, including the caller's current intTotalRecCount and
            ' strMessage, in exactly the order of the parameter list above.
            Dim results() As Object = Me.Invoke("TicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, SystemFilterValues, sortcolumn, sortdir, lngPreferredLocationID, strTicketType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the reply has three slots: 0 the table, 1 the count, 2 the
            ' message; if the server reports 137 matches, intTotalRecCount becomes 137 regardless
            ' of the value that was sent.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is cast last, after both ByRef values have been written, so the caller's
            ' count and message are updated even if this cast throws.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TicketGridView; intTotalRecCount and strMessage are plain inputs
        ''' here and are read back only through EndTicketGridView.
        ''' </summary>
        Public Function BeginTicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal SystemFilterValues As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal strTicketType As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, SystemFilterValues, sortcolumn, sortdir, lngPreferredLocationID, strTicketType, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the count from slot 1 and the message from slot 2, the same layout as the
        ''' blocking TicketGridView, then returns the page of rows.
        ''' </summary>
        Public Function EndTicketGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as TicketSeverityList, using the TicketCategoriesWaveList action: access
        ''' code, module, page and user names go in, and a table plus the ByRef message come back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesWaveList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TicketCategoriesWaveList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five values follow the parameter order, with strMessage in third place.
            Dim results() As Object = Me.Invoke("TicketCategoriesWaveList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TicketCategoriesWaveList; the ByVal strMessage is sent but cannot
        ''' be updated until the End method runs.
        ''' </summary>
        Public Function BeginTicketCategoriesWaveList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCategoriesWaveList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the table and message for a call started with BeginTicketCategoriesWaveList,
        ''' from slots 0 and 1.
        ''' </summary>
        Public Function EndTicketCategoriesWaveList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as TicketSeverityList, using the TicketBrowserList action, returning a table
        ''' and the server's message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketBrowserList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TicketBrowserList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketBrowserList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of TicketBrowserList; pass the returned IAsyncResult to
        ''' EndTicketBrowserList to get the result.
        ''' </summary>
        Public Function BeginTicketBrowserList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketBrowserList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two reply slots as the blocking TicketBrowserList.
        ''' </summary>
        Public Function EndTicketBrowserList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged like TicketGridView, but filters by separate origin location, destination location
        ''' and action strings instead of dynamic and system filters, and sends no ticket type; the
        ''' total match count returns in intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationRelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filter_OriginLocation As String, ByVal filter_DestinationLocation As String, ByVal filter_Action As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The preferred location is sent as a Long, and intTotalRecCount and strMessage follow
            ' it in their declared positions.
            Dim results() As Object = Me.Invoke("LocationRelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filter_OriginLocation, filter_DestinationLocation, filter_Action, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of LocationRelationshipGridView with the count and message passed by
        ''' value.
        ''' </summary>
        Public Function BeginLocationRelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filter_OriginLocation As String, ByVal filter_DestinationLocation As String, ByVal filter_Action As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filter_OriginLocation, filter_DestinationLocation, filter_Action, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slots 1 and 2 again carry the count and the message, in the order the ByRef parameters
        ''' are declared.
        ''' </summary>
        Public Function EndLocationRelationshipGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one location relationship by its Long ID; this operation sends no page name, so
        ''' its request carries five values rather than the six or more most operations send.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationRelationshipDetail(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array holds the access code, ID, message, module name and user name, matching
            ' the signature.
            Dim results() As Object = Me.Invoke("LocationRelationshipDetail", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of LocationRelationshipDetail, taking the same five inputs plus
        ''' callback and state.
        ''' </summary>
        Public Function BeginLocationRelationshipDetail(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipDetail", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the detail table and writes the message from slot 1.
        ''' </summary>
        Public Function EndLocationRelationshipDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Save returns no value, only the message; the relationship, origin, destination and
        ''' action IDs are all sent as Long values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub LocationRelationshipSave(ByVal strAccessCode As String, ByVal lngLocationRelationshipID As Long, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal lngLocationRelationshipActionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Nine values are sent, with strMessage sixth, matching its place in the parameter
            ' list.
            Dim results() As Object = Me.Invoke("LocationRelationshipSave", New Object() {strAccessCode, lngLocationRelationshipID, lngOriginLocationID, lngDestinationLocationID, lngLocationRelationshipActionID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value the first ByRef parameter moves to slot 0; the reply holds just
            ' one element, so reading slot 1 as the functions do would throw an
            ' IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of LocationRelationshipSave; completion and the message come through
        ''' EndLocationRelationshipSave.
        ''' </summary>
        Public Function BeginLocationRelationshipSave(ByVal strAccessCode As String, ByVal lngLocationRelationshipID As Long, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal lngLocationRelationshipActionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipSave", New Object() {strAccessCode, lngLocationRelationshipID, lngOriginLocationID, lngDestinationLocationID, lngLocationRelationshipActionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As a Sub, this End method has only the message to hand back, again from slot 0.
        ''' </summary>
        Public Sub EndLocationRelationshipSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one relationship; the ID parameter is a 32-bit Integer, so only values up to
        ''' 2,147,483,647 can be passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRelationshipDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub LocationRelationshipDelete(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six values are sent, with the message in third place after the ID.
            Dim results() As Object = Me.Invoke("LocationRelationshipDelete", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of LocationRelationshipDelete, with the ID also typed as Integer.
        ''' </summary>
        Public Function BeginLocationRelationshipDelete(ByVal strAccessCode As String, ByVal intLocationRelationshipID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRelationshipDelete", New Object() {strAccessCode, intLocationRelationshipID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 carries the message because the operation returns nothing else.
        ''' </summary>
        Public Sub EndLocationRelationshipDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged system log query with no preferred location; here SystemFilterValues comes before
        ''' filterDynamic, the reverse of TicketGridView, so arguments must not be copied between
        ''' the two calls by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLogGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SystemLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Thirteen values are sent in this method's own parameter order, including the current
            ' count and message.
            Dim results() As Object = Me.Invoke("SystemLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 holds the total matching log rows and slot 2 the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of SystemLogGridView, keeping the same filter order as the blocking
        ''' form.
        ''' </summary>
        Public Function BeginSystemLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SystemLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the log query with the same three-slot reply layout as the blocking form.
        ''' </summary>
        Public Function EndSystemLogGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Demand report: SKU and location IDs travel as strings, dates as strings, and the
        ''' presentation and date range types as Long; the reply is a DataSet rather than a
        ''' DataTable, so it can hold more than one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Demand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Demand(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Eleven values are sent, with strMessage after the end date.
            Dim results() As Object = Me.Invoke("Demand", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is cast to DataSet here, so the returned table collection is passed through
            ' whole.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Demand with the same eleven inputs.
        ''' </summary>
        Public Function BeginDemand(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Demand", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndDemand(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes exactly the same inputs as Demand and also returns a DataSet, but calls the
        ''' DehireReport action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DehireReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DehireReport(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The argument order is identical to Demand, so the two calls can be built from the
            ' same values.
            Dim results() As Object = Me.Invoke("DehireReport", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of DehireReport.
        ''' </summary>
        Public Function BeginDehireReport(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DehireReport", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DehireReport DataSet and message in the same slot layout as EndDemand.
        ''' </summary>
        Public Function EndDehireReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged, sorted exception report filtered by one Long SKU ID, a location ID string, a
        ''' status, a date range and a dynamic filter; the total count is named intTotalRows but
        ''' fills slot 1 just as intTotalRecCount does in the grid queries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Exceptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Exceptions(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngSKUID As Long, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Seventeen values are sent; intTotalRows and strMessage sit between filterDynamic and
            ' strModuleName, as in the signature.
            Dim results() As Object = Me.Invoke("Exceptions", New Object() {strAccessCode, intStartRec, intEndRec, sortcolumn, sortdir, lngSKUID, strLocationIDs, lngStatusID, lngDateRangeTypeID, strStartDate, strEndDate, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' The row count is read before the message because it is declared first among the
            ' ByRef parameters.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Exceptions, with intTotalRows and strMessage passed by value.
        ''' </summary>
        Public Function BeginExceptions(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngSKUID As Long, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Exceptions", New Object() {strAccessCode, intStartRec, intEndRec, sortcolumn, sortdir, lngSKUID, strLocationIDs, lngStatusID, lngDateRangeTypeID, strStartDate, strEndDate, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes intTotalRows from slot 1 and strMessage from slot 2.
        ''' </summary>
        Public Function EndExceptions(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Planning query for one SKU at one location, with a bucket size ID, an end date string,
        ''' and Long dehire and ship time values, returning a DataSet and the server's message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Planning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Planning(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Eleven values are sent in parameter order, with the message after lngShipTime.
            Dim results() As Object = Me.Invoke("Planning", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other single-message operations, slot 1 holds the message and slot 0 the
            ' returned DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace

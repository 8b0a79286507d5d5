' Exposes operations of a remote SOAP web service as methods of a client proxy. Each call packs
' its arguments into an object array in declared order, and the inherited Invoke serializes them
' into a wrapped document/literal request and posts it over HTTP. The reply comes back as an
' object array: the return value first, then each ByRef value in order. Most operations also have
' a Begin/End pair, where End must receive the IAsyncResult returned by the matching Begin. All
' methods share the connection settings held by the inherited protocol object, such as its URL and
' timeout.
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
        ''' The server matches on the SOAP action and both namespaces given here. Literal use with
        ''' Wrapped style puts every argument as a child element of one request element named after
        ''' the operation. Renaming a parameter therefore changes the element name the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Scrap_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Scrap_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's SOAP metadata by the string name, so the string must
            ' match the method name exactly. The array order must follow the parameter list.
            ' intTotalRows and strMessage are sent as well, because ByRef parameters travel in
            ' both the request and the response.
            Dim results() As Object = Me.Invoke("LostAnalysis_Scrap_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' Response layout: slot 0 holds the DataTable, followed by the ByRef values in
            ' declared order, so slot 1 is the row count and slot 2 is the message. A Nothing in
            ' slot 1 casts to 0 here.
            intTotalRows = CType(results(1),Integer)
            ' The returned message overwrites whatever the caller passed in. A Nothing slot leaves
            ' the caller's string as Nothing.
            strMessage = CType(results(2),String)
            ' CType on a Nothing slot returns Nothing rather than an empty table. A slot holding
            ' any other type throws InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same call asynchronously, so the ByRef parameters become ByVal: the call
        ''' returns before the reply exists. Their current values are still sent, and the reply's
        ''' values come back only through the matching End method. callback runs when the reply is
        ''' ready, and asyncState is handed back on the IAsyncResult.
        ''' </summary>
        Public Function BeginLostAnalysis_Scrap_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke reuses the metadata of the synchronous method with this name. The
            ' argument order must therefore match that method's parameter list.
            Return Me.BeginInvoke("LostAnalysis_Scrap_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginLostAnalysis_Scrap_RTIPopupGridView. A server fault or
        ''' transport error raised during the call is thrown here, not at Begin.
        ''' </summary>
        Public Function EndLostAnalysis_Scrap_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the reply if it has not yet arrived, then yields the same slot
            ' layout as the synchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous version, slot 1 is the row count and slot 2 the message.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request shape is identical to the scrap variant. Only the operation name and SOAP
        ''' action differ, and these select which server operation answers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Lost_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Lost_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec and intEndRec are sent as-is. No range check happens on this side, so a
            ' start above the end reaches the server unchanged.
            Dim results() As Object = Me.Invoke("LostAnalysis_Lost_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' The row count passed in is overwritten by slot 1 of the reply.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef values are sent by value here and recovered in
        ''' EndLostAnalysis_Lost_RTIPopupGridView.
        ''' </summary>
        Public Function BeginLostAnalysis_Lost_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Lost_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply with the same layout as the synchronous call: table, then row count,
        ''' then message.
        ''' </summary>
        Public Function EndLostAnalysis_Lost_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the scrap, lost and found variants, this call has no intTotalRows parameter,
        ''' which shifts the reply layout: the message sits in slot 1 instead of slot 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Lost365_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Lost365_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array holds fourteen entries rather than fifteen. Adding a ByRef parameter means
            ' inserting it in the matching position here and raising every result index that
            ' follows it.
            Dim results() As Object = Me.Invoke("LostAnalysis_Lost365_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the message because it is the only ByRef value after the return value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Matches the fourteen-argument order of the synchronous call, including strMessage sent
        ''' by value.
        ''' </summary>
        Public Function BeginLostAnalysis_Lost365_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Lost365_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the message is recovered, because the reply carries no row count.
        ''' </summary>
        Public Function EndLostAnalysis_Lost365_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same fifteen-argument shape and reply layout as the scrap and lost variants, under its
        ''' own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Found_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Found_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A mismatch between this array's order and the parameter list would silently send
            ' values under the wrong element names. No error is raised on this side.
            Dim results() As Object = Me.Invoke("LostAnalysis_Found_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a reply of {table, 120, "OK"} sets intTotalRows to 120 and strMessage
            ' to "OK", then returns the table.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the call asynchronously. The row count and message are recovered by
        ''' EndLostAnalysis_Found_RTIPopupGridView.
        ''' </summary>
        Public Function BeginLostAnalysis_Found_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Found_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any server fault for the found query is thrown here.
        ''' </summary>
        Public Function EndLostAnalysis_Found_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Six Boolean flags sit between the date range and strMessage. Each is sent as its own
        ''' element, so callers must pass them in this fixed order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResourceCalendar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResourceCalendar(ByVal strAccessCode As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal bolKarl As Boolean, ByVal bolRenee As Boolean, ByVal bolCharlie As Boolean, ByVal bolAli As Boolean, ByVal bolMike As Boolean, ByVal bolTom As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The start and end dates travel as strings, so their format is whatever the caller
            ' supplies. The proxy does no parsing or validation.
            Dim results() As Object = Me.Invoke("ResourceCalendar", New Object() {strAccessCode, strStartDate, strEndDate, bolKarl, bolRenee, bolCharlie, bolAli, bolMike, bolTom, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef value, so it occupies slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same thirteen-argument order as ResourceCalendar, with strMessage sent by value.
        ''' </summary>
        Public Function BeginResourceCalendar(ByVal strAccessCode As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal bolKarl As Boolean, ByVal bolRenee As Boolean, ByVal bolCharlie As Boolean, ByVal bolAli As Boolean, ByVal bolMike As Boolean, ByVal bolTom As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResourceCalendar", New Object() {strAccessCode, strStartDate, strEndDate, bolKarl, bolRenee, bolCharlie, bolAli, bolMike, bolTom, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers the message from slot 1 and the table from slot 0.
        ''' </summary>
        Public Function EndResourceCalendar(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The smallest request shape in this class: the access code, the message, and the trailing
        ''' module, page and user name strings. Every call here except the audit-model one also
        ''' sends those trailing strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResourceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResourceList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message is included in the request because ByRef values are serialized both
            ' ways.
            Dim results() As Object = Me.Invoke("ResourceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pair with EndResourceList to read the table and message.
        ''' </summary>
        Public Function BeginResourceList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResourceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A server fault raised for the list call surfaces at EndInvoke.
        ''' </summary>
        Public Function EndResourceList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef values. lngTicketID is sent and also returned, so the value the
        ''' server sends back replaces the caller's ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_TicketSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApp_TicketSave(ByVal strAccessCode As String, ByRef lngTicketID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal strDescription As String, ByVal lngUserID As Long, ByVal lngSeverityID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The Long values are boxed into the object array. lngTicketID sits second, right
            ' after the access code, so its current value reaches the server.
            Dim results() As Object = Me.Invoke("TicketApp_TicketSave", New Object() {strAccessCode, lngTicketID, lngLocationID, lngTicketCategoryID, strDescription, lngUserID, lngSeverityID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the reply starts directly with the ByRef values: slot 0 is the
            ' ticket ID and slot 1 the message. A Nothing in slot 0 casts to 0.
            lngTicketID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngTicketID is passed by value here. The server's ID is read back through
        ''' EndTicketApp_TicketSave.
        ''' </summary>
        Public Function BeginTicketApp_TicketSave(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal strDescription As String, ByVal lngUserID As Long, ByVal lngSeverityID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_TicketSave", New Object() {strAccessCode, lngTicketID, lngLocationID, lngTicketCategoryID, strDescription, lngUserID, lngSeverityID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the Function-based End methods, there is no table to return. Both results come
        ''' back through ByRef parameters.
        ''' </summary>
        Public Sub EndTicketApp_TicketSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the ticket ID, because a Sub has no return slot.
            lngTicketID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' strSearchtext is sent unchanged. Any matching or wildcard handling belongs to the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_TicketSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketApp_TicketSearch(ByVal strAccessCode As String, ByVal strSearchtext As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The reply layout is table in slot 0 and message in slot 1.
            Dim results() As Object = Me.Invoke("TicketApp_TicketSearch", New Object() {strAccessCode, strSearchtext, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six-argument order as the synchronous search.
        ''' </summary>
        Public Function BeginTicketApp_TicketSearch(ByVal strAccessCode As String, ByVal strSearchtext As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_TicketSearch", New Object() {strAccessCode, strSearchtext, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 once the reply is in.
        ''' </summary>
        Public Function EndTicketApp_TicketSearch(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only strMessage is ByRef, so the reply carries a single slot. The status change returns
        ''' nothing else to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_ChangeStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApp_ChangeStatus(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngStatusID As Long, ByVal lngRejectReasonID As Long, ByVal lngTicketIssueID As Long, ByVal lngDeviceID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The coordinates are passed as strings, not numbers, so their format is not checked
            ' here.
            Dim results() As Object = Me.Invoke("TicketApp_ChangeStatus", New Object() {strAccessCode, lngTicketID, lngStatusID, lngRejectReasonID, lngTicketIssueID, lngDeviceID, strXCoordinate, strYCoordinate, strNotes, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is the message, because a Sub has no return slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Thirteen arguments in the same order as TicketApp_ChangeStatus.
        ''' </summary>
        Public Function BeginTicketApp_ChangeStatus(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngStatusID As Long, ByVal lngRejectReasonID As Long, ByVal lngTicketIssueID As Long, ByVal lngDeviceID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_ChangeStatus", New Object() {strAccessCode, lngTicketID, lngStatusID, lngRejectReasonID, lngTicketIssueID, lngDeviceID, strXCoordinate, strYCoordinate, strNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is the only result, read from slot 0.
        ''' </summary>
        Public Sub EndTicketApp_ChangeStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute makes the serializer write the byte array as base64 text inside
        ''' the request. Every 3 bytes become 4 characters, so a 300,000-byte image adds about
        ''' 400,000 characters to the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_SaveImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApp_SaveImage(ByVal strAccessCode As String, ByVal lngTicketID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The whole image is held in memory and serialized in one request.
            Dim results() As Object = Me.Invoke("TicketApp_SaveImage", New Object() {strAccessCode, lngTicketID, imgImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is the message, the only ByRef value of this Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The base64 attribute is absent here, but the encoding still matches the synchronous call
        ''' because BeginInvoke reads that method's metadata.
        ''' </summary>
        Public Function BeginTicketApp_SaveImage(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal imgImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_SaveImage", New Object() {strAccessCode, lngTicketID, imgImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message returned for the image upload.
        ''' </summary>
        Public Sub EndTicketApp_SaveImage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same five-argument shape as ResourceList, under a different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSTransactionDurations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSTransactionDurations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message is sent in slot 1 of the request, matching its position in the parameter
            ' list.
            Dim results() As Object = Me.Invoke("SKUs_NSTransactionDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin half of SKUs_NSTransactionDurations; finish it with
        ''' EndSKUs_NSTransactionDurations.
        ''' </summary>
        Public Function BeginSKUs_NSTransactionDurations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSTransactionDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is the table and slot 1 the message, as in the synchronous call.
        ''' </summary>
        Public Function EndSKUs_NSTransactionDurations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The only call here that sends a single object instead of loose arguments. The
        ''' SystemAuditModel is serialized as one element, and the server's copy of it comes back in
        ''' the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSTransactionDurations_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSTransactionDurations_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The request array has a single entry. The module, page and user strings the other
            ' calls send separately are not passed here.
            Dim results() As Object = Me.Invoke("SKUs_NSTransactionDurations_WithLog", New Object() {objSystemAuditModel})
            ' Slot 1 holds a newly deserialized model, and assigning it replaces the caller's
            ' reference. Another variable still pointing at the old instance will not see the
            ' server's values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is passed by value, so the caller keeps its original reference until
        ''' EndSKUs_NSTransactionDurations_WithLog hands back the returned one.
        ''' </summary>
        Public Function BeginSKUs_NSTransactionDurations_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSTransactionDurations_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both the table and the returned model become available only after this call completes.
        ''' </summary>
        Public Function EndSKUs_NSTransactionDurations_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reassigns the caller's reference to the model deserialized from the reply.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as SKUs_NSTransactionDurations. Only the operation name differs, so the reply
        ''' uses slot 0 for the table and slot 1 for the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSDisplayTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSDisplayTypes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' As with the other calls, the string must match this method's name so Invoke finds
            ' its SOAP metadata.
            Dim results() As Object = Me.Invoke("SKUs_NSDisplayTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The returned message replaces the caller's value, including with Nothing if the slot
            ' is empty.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

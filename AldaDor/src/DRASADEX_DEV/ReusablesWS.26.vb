' Client proxy for a SOAP web service: every remote operation gets a blocking method plus a
' Begin/End pair for the asynchronous pattern, and all of them route through the base
' SoapHttpClientProtocol. The blocking method packs its arguments into an object array in declared
' order. Invoke serializes that array as a literal, wrapped document request and returns the reply
' as an object array: slot 0 holds the return value, if any, and each ByRef parameter follows in
' declaration order. Begin starts the same request and returns an IAsyncResult, which must later
' be passed to the matching End method to unpack the same reply array. Every operation sends and
' receives a ByRef strMessage alongside its main result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match the service contract
        ''' exactly. Invoke finds this attribute through the method named by its string argument, so
        ''' renaming the method without changing that string makes the call fail.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserRateDelete(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' ByRef parameters of a SOAP client method are in/out, so whatever strMessage the
            ' caller passes is serialized into the request as well as read back from the reply.
            Dim results() As Object = Me.Invoke("UserRateDelete", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub there is no return slot, so the first and only ByRef parameter occupies
            ' results(0). A Nothing element converts to Nothing under CType rather than throwing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin variants take the ByRef parameters ByVal, because here they are only sent. The
        ''' returned message arrives through EndUserRateDelete. The callback fires when the reply is
        ''' ready, and asyncState is handed back on the IAsyncResult unchanged.
        ''' </summary>
        Public Function BeginUserRateDelete(ByVal strAccessCode As String, ByVal lngUserRateID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list arguments in the same order as the synchronous method, because
            ' both serialize against the same operation description.
            Return Me.BeginInvoke("UserRateDelete", New Object() {strAccessCode, lngUserRateID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult that BeginUserRateDelete returned. A SOAP fault or
        ''' transport error raised during the request surfaces here when EndInvoke runs, not in the
        ''' Begin call.
        ''' </summary>
        Public Sub EndUserRateDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index as the synchronous UserRateDelete, since both read the identical
            ' reply layout with the message at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Shares its reply shape with WaveUserRateList and ResourceList: a DataTable return plus
        ''' one ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRateList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRateList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Entries are matched to request elements by position, so inserting or reordering a
            ' parameter in the signature without updating this array sends values under the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("UserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Because this is a Function, results(0) holds the return value, which pushes the lone
            ' ByRef strMessage to index 1.
            strMessage = CType(results(1),String)
            ' A Nothing element yields Nothing here, so callers should expect a possibly null
            ' table. Any other non-DataTable object would raise InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent only as input here. Its returned value comes back solely through
        ''' EndUserRateList.
        ''' </summary>
        Public Function BeginUserRateList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Applies the same indexes as UserRateList: table at 0, message at 1.
        ''' </summary>
        Public Function EndUserRateList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same parameters and reply layout as UserRateList and differs only in the remote
        ''' operation name, so a change to one may need mirroring in the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveUserRateList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveUserRateList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The string passed to Invoke must equal this method's own name so the base class can
            ' locate the SOAP attribute above.
            Dim results() As Object = Me.Invoke("WaveUserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async counterpart sends the same five values positionally, then the callback and
        ''' state consumed by BeginInvoke itself.
        ''' </summary>
        Public Function BeginWaveUserRateList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveUserRateList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads index 1 for the message and index 0 for the table, matching the synchronous
        ''' layout.
        ''' </summary>
        Public Function EndWaveUserRateList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike UserRateDelete, this delete operation returns a Boolean. That return value takes
        ''' slot 0 and shifts strMessage to slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketTimeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketTimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' intTimeID and strTicketType are passed through unchanged. No validation happens on
            ' the client side before the request is sent.
            Dim results() As Object = Me.Invoke("TicketTimeDelete", New Object() {strAccessCode, intTimeID, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' For a reply of {True, message}, strMessage receives the second element and the
            ' method returns True.
            strMessage = CType(results(1),String)
            ' Under VB conversion rules a Nothing element becomes False, so an empty return value
            ' reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the original strMessage as plain input. Both the Boolean result and the returned
        ''' message are available only after EndTicketTimeDelete.
        ''' </summary>
        Public Function BeginTicketTimeDelete(ByVal strAccessCode As String, ByVal intTimeID As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketTimeDelete", New Object() {strAccessCode, intTimeID, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginTicketTimeDelete. Any fault from the request is
        ''' raised at this point.
        ''' </summary>
        Public Function EndTicketTimeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Declares two ByRef parameters, intTotalRows and then strMessage. That order fixes the
        ''' reply layout as table, row count, message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intCategoryID As Integer, ByVal intOwnerID As Integer, ByVal intSubOwnerID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' intTotalRows goes into the request with whatever value the caller passed. Only the
            ' value in the reply is kept afterwards. In this operation the username precedes the
            ' page name and filterDynamic comes last, unlike the popup-grid operations.
            Dim results() As Object = Me.Invoke("LostAnalysis", New Object() {strAccessCode, intStartRec, intEndRec, intCategoryID, intOwnerID, intSubOwnerID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' Worked example: a reply array of {table, 250, message} sets intTotalRows to 250 and
            ' strMessage to the third element. Swapping the order of the ByRef parameters in the
            ' signature would require swapping these two indexes.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table comes from slot 0 because the return value always precedes the ByRef
            ' outputs in the reply array.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRows and strMessage are ordinary inputs here. Their updated values are delivered
        ''' only by EndLostAnalysis.
        ''' </summary>
        Public Function BeginLostAnalysis(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intCategoryID As Integer, ByVal intOwnerID As Integer, ByVal intSubOwnerID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis", New Object() {strAccessCode, intStartRec, intEndRec, intCategoryID, intOwnerID, intSubOwnerID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters are listed in the same order as in the synchronous signature, so
        ''' indexes 1 and 2 line up with the count and the message.
        ''' </summary>
        Public Function EndLostAnalysis(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Four popup-grid operations (Commission, Scrap, Lost and Found) share this exact
        ''' signature and reply layout and differ only in the operation name. filterDynamic is sent
        ''' ahead of the sort column and direction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Commission_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Commission_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strTimeFrame, the owner and category integers, and the start and end records are
            ' forwarded as given. No range or format check happens before the request is sent.
            Dim results() As Object = Me.Invoke("LostAnalysis_Commission_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' The row count returned in slot 1 overwrites the caller's intTotalRows, which lets a
            ' grid size its pager independently of the page of rows in the table.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable in slot 0 holds only what the service returned for the requested
            ' record range.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes intTotalRows and strMessage ByVal, so their outputs must be collected through
        ''' EndLostAnalysis_Commission_RTIPopupGridView.
        ''' </summary>
        Public Function BeginLostAnalysis_Commission_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Commission_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from the matching Begin call. It uses the same slot
        ''' 1 and slot 2 indexes as the synchronous version.
        ''' </summary>
        Public Function EndLostAnalysis_Commission_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Identical in shape to the Commission popup-grid operation, so the reply holds table, row
        ''' count and message in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Scrap_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Scrap_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the operation name differs from the Commission call. The argument array order
            ' must stay aligned with the shared signature.
            Dim results() As Object = Me.Invoke("LostAnalysis_Scrap_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returns the table from slot 0 after both ByRef outputs have been assigned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the Scrap popup-grid operation. Its outputs are read later in
        ''' EndLostAnalysis_Scrap_RTIPopupGridView.
        ''' </summary>
        Public Function BeginLostAnalysis_Scrap_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Scrap_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count from slot 1 and the message from slot 2, mirroring the synchronous
        ''' method.
        ''' </summary>
        Public Function EndLostAnalysis_Scrap_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same signature and reply layout as the Commission and Scrap popup-grid operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Lost_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Lost_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The ByRef values intTotalRows and strMessage are included in the request because
            ' they are in/out parameters.
            Dim results() As Object = Me.Invoke("LostAnalysis_Lost_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returns the DataTable at slot 0, or Nothing if the reply element was empty.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the Lost popup-grid request without blocking. Pass the returned IAsyncResult to
        ''' the matching End method.
        ''' </summary>
        Public Function BeginLostAnalysis_Lost_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Lost_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-slot reply as LostAnalysis_Lost_RTIPopupGridView.
        ''' </summary>
        Public Function EndLostAnalysis_Lost_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Differs from its sibling popup grids because it has no intTotalRows parameter. Its reply
        ''' therefore has only two slots, with the table at 0 and the message at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Lost365_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Lost365_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument array has fourteen entries instead of fifteen, since no row-count value
            ' is sent.
            Dim results() As Object = Me.Invoke("LostAnalysis_Lost365_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' Reading index 2 here, as the other popup grids do, would run past the two-element
            ' reply array and throw.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has no intTotalRows parameter, so its argument list is one shorter than the other
        ''' popup-grid Begin methods.
        ''' </summary>
        Public Function BeginLostAnalysis_Lost365_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Lost365_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only strMessage ByRef, matching the two-slot reply of this operation.
        ''' </summary>
        Public Function EndLostAnalysis_Lost365_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the popup-grid signature that includes the row count, unlike the Lost365 variant
        ''' above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAnalysis_Found_RTIPopupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAnalysis_Found_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends all fifteen values positionally, including the caller's current intTotalRows
            ' and strMessage.
            Dim results() As Object = Me.Invoke("LostAnalysis_Found_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 carries the total row count, and it replaces the caller's value.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the Found popup-grid request asynchronously. The count and the message come back
        ''' only through the End method.
        ''' </summary>
        Public Function BeginLostAnalysis_Found_RTIPopupGridView(ByVal strAccessCode As String, ByVal strTimeFrame As String, ByVal intOwner As Integer, ByVal intSubOwner As Integer, ByVal intSKUCategory As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAnalysis_Found_RTIPopupGridView", New Object() {strAccessCode, strTimeFrame, intOwner, intSubOwner, intSKUCategory, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same indexes as the synchronous Found method: table 0, count 1, message 2.
        ''' </summary>
        Public Function EndLostAnalysis_Found_RTIPopupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Six Boolean flags are sent positionally between the date range and strMessage. Each is
        ''' serialized as its own request element, so their order in the array must stay as
        ''' declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResourceCalendar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResourceCalendar(ByVal strAccessCode As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal bolKarl As Boolean, ByVal bolRenee As Boolean, ByVal bolCharlie As Boolean, ByVal bolAli As Boolean, ByVal bolMike As Boolean, ByVal bolTom As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strStartDate and strEndDate are sent as strings exactly as given. Any date
            ' formatting is the caller's responsibility.
            Dim results() As Object = Me.Invoke("ResourceCalendar", New Object() {strAccessCode, strStartDate, strEndDate, bolKarl, bolRenee, bolCharlie, bolAli, bolMike, bolTom, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so it sits at index 1 behind the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Carries the same six flags in the same positions as the synchronous ResourceCalendar.
        ''' </summary>
        Public Function BeginResourceCalendar(ByVal strAccessCode As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal bolKarl As Boolean, ByVal bolRenee As Boolean, ByVal bolCharlie As Boolean, ByVal bolAli As Boolean, ByVal bolMike As Boolean, ByVal bolTom As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResourceCalendar", New Object() {strAccessCode, strStartDate, strEndDate, bolKarl, bolRenee, bolCharlie, bolAli, bolMike, bolTom, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 and the message from slot 1 of the completed reply.
        ''' </summary>
        Public Function EndResourceCalendar(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same reply layout as UserRateList, with the table at slot 0 and the message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResourceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResourceList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends only the access code, the message and the three context strings. No filter or
            ' paging values are part of this request.
            Dim results() As Object = Me.Invoke("ResourceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginResourceList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of ResourceList. The callback and state go to BeginInvoke, not
            ' into the SOAP request.
            Return Me.BeginInvoke("ResourceList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginResourceList. Any fault from the request surfaces here.
        ''' </summary>
        Public Function EndResourceList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Returns whatever DataTable was deserialized from slot 0, possibly Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

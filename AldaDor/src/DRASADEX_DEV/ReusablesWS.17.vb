' Acts as a client-side SOAP proxy: each public method packs its arguments into an object array
' and hands it to the inherited Invoke, BeginInvoke or EndInvoke of SoapHttpClientProtocol, which
' serializes the call as a document/literal wrapped request and returns the response parts as an
' object array. Synchronous methods unpack that array straight away. The Begin/End pairs split the
' same call in two: Begin returns an IAsyncResult, and that exact object must later be passed to
' the matching End method, which unpacks the same array layout. Every call forwards an access code
' plus module, page and user name values and reports a message back through a ByRef string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces in this attribute must match
        ''' what the service publishes; the method name given to Invoke picks these attributes up,
        ''' so renaming the Visual Basic method without keeping the string below in step breaks the
        ''' binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order must match the service's parameter order, because the wrapped
            ' literal style maps positions to request elements. The ByRef values intTotalRecCount
            ' and strMessage are sent with their current values as well as read back from the
            ' response.
            Dim results() As Object = Me.Invoke("TrailerShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Invoke returns the function result at index 0, followed by each ByRef parameter in
            ' declaration order, so index 1 is the total count and index 2 the message. For
            ' example, a response holding a table, 240 and an empty message gives intTotalRecCount
            ' = 240 and strMessage = "".
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is cast last, after both ByRef outputs have been written, so the caller
            ' gets the count and message even if it only keeps the return value.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters of the synchronous form become ByVal here, because their results
        ''' can only arrive later; they are still sent in the request so the payload matches the
        ''' synchronous call. callback runs when the response arrives, and asyncState travels with
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must stay identical in content and order to the one in
            ' TrailerShipmentGridView; the End method relies on the response having the same
            ' table, count, message layout.
            Return Me.BeginInvoke("TrailerShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginTrailerShipmentGridView and writes the count and
        ''' message into the caller's variables, since the Begin call could not hand them back.
        ''' </summary>
        Public Function EndTrailerShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits until the request has finished if it has not yet completed, and
            ' raises here any SOAP or transport error from the call, so errors from an
            ' asynchronous request surface in this method rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous call: index 1 is the count and index 2 the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the full signature and response layout of TrailerShipmentGridView and differs
        ''' only in the remote operation it names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerWorkloadGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerWorkloadGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Arguments go in the same positions as in the shipment grid call: paging bounds, then
            ' filter and sort text, then the ByRef count and message, then the module, page and
            ' user values.
            Dim results() As Object = Me.Invoke("TrailerWorkloadGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the workload grid query; the count and message passed here are
        ''' request values only and are not updated.
        ''' </summary>
        Public Function BeginTrailerWorkloadGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerWorkloadGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginTrailerWorkloadGridView; a result from another
        ''' Begin method would be unpacked against the wrong operation.
        ''' </summary>
        Public Function EndTrailerWorkloadGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Single-record query keyed by a shipment ID. It has only one ByRef output, so its
        ''' response array has two entries instead of three.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits between the ID and the module name, which matches its place in the
            ' method signature and so in the request.
            Dim results() As Object = Me.Invoke("TrailerShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' With no count parameter, the message is the first ByRef output and is read from
            ' index 1, directly after the table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here; any message from the service is obtained through
        ''' EndTrailerShipmentDetail.
        ''' </summary>
        Public Function BeginTrailerShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-entry response: table at index 0, message at index 1.
        ''' </summary>
        Public Function EndTrailerShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid of the items under one shipment; it uses the shipment ID where the other grid
        ''' queries use a location ID, but keeps the same three-part response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentLineItemGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Argument order matches the shipment grid call, with lngTrailerShipmentID in the
            ' second position.
            Dim results() As Object = Me.Invoke("TrailerShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the line-item grid query; the ByRef outputs of the synchronous form are
        ''' sent by value and returned only through the End method.
        ''' </summary>
        Public Function BeginTrailerShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads count and message from indexes 1 and 2 of the completed response, as the
        ''' synchronous form does.
        ''' </summary>
        Public Function EndTrailerShipmentLineItemGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Follows the detail pattern: shipment ID in, table plus message out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentNextSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentNextSKU(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments in signature order; the message is sent and then replaced from the
            ' response.
            Dim results() As Object = Me.Invoke("TrailerShipmentNextSKU", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without waiting; pair with EndTrailerShipmentNextSKU using the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerShipmentNextSKU(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentNextSKU", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message again comes from index 1, because the table is the only result ahead of it.
        ''' </summary>
        Public Function EndTrailerShipmentNextSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged history query keyed by an audit ID, with the same parameter layout and three-part
        ''' response as the grid views above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditsHistoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditsHistoryList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngAuditID takes the second position that the other grid calls give to a location or
            ' shipment ID.
            Dim results() As Object = Me.Invoke("AuditsHistoryList", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the audit history query; results are available only after
        ''' EndAuditsHistoryList.
        ''' </summary>
        Public Function BeginAuditsHistoryList(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditsHistoryList", New Object() {strAccessCode, lngAuditID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Count at index 1, message at index 2, table at index 0, as in every paged call in this
        ''' class.
        ''' </summary>
        Public Function EndAuditsHistoryList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Parameter order differs from the trailer grids: the paging bounds come before the
        ''' preferred location, and the location is an Integer rather than a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagManagementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array follows this method's own signature order, not the trailer grid order, so
            ' copying an argument list from another grid call would shift values into the wrong
            ' request elements.
            Dim results() As Object = Me.Invoke("TagManagementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the tag grid query, with intPreferredLocationID after the paging
        ''' bounds exactly as in the synchronous form.
        ''' </summary>
        Public Function BeginTagManagementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The response layout is unchanged by the different parameter order: outputs still follow
        ''' the table at indexes 1 and 2.
        ''' </summary>
        Public Function EndTagManagementGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one tag record by ID and returns it as a table with the service message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagManagementDetail(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' This call forwards the user value under the name strUsername, but its position in
            ' the array is what counts.
            Dim results() As Object = Me.Invoke("TagManagementDetail", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is passed by value here; the returned message arrives through
        ''' EndTagManagementDetail.
        ''' </summary>
        Public Function BeginTagManagementDetail(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementDetail", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the detail response: table first, message second.
        ''' </summary>
        Public Function EndTagManagementDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Writes a tag record and returns nothing, so the message is its only output. The two date
        ''' parameters carry IsNullable:=True, so a Nothing date is serialized as an explicit nil
        ''' element rather than left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TagManagementSave(ByVal strAccessCode As String, ByVal intTagManagementID As Integer, ByVal intPreferredLocationID As Integer, ByVal strStartingNumber As String, ByVal strEndingNumber As String, ByVal strPONumber As String, ByVal intTagTypeID As Integer, ByVal intColorID As Integer, ByVal intOwnerID As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal dtOrderDate As System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal dtDeliveryDate As System.Nullable(Of Date), ByVal intTagsPerSet As Integer, ByVal intSets As Integer, ByVal strNotes As String, ByVal strColorName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Nineteen values in signature order; nullable dates are passed in the array as they
            ' are, so whether each has a value reaches the serializer.
            Dim results() As Object = Me.Invoke("TagManagementSave", New Object() {strAccessCode, intTagManagementID, intPreferredLocationID, strStartingNumber, strEndingNumber, strPONumber, intTagTypeID, intColorID, intOwnerID, dtOrderDate, dtDeliveryDate, intTagsPerSet, intSets, strNotes, strColorName, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value at index 0, so the first ByRef output, the message, is at
            ' index 0 here and not at index 1 as in the functions.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The date parameters here lack the nullability attribute of the synchronous form; the
        ''' array and its order are the same.
        ''' </summary>
        Public Function BeginTagManagementSave(ByVal strAccessCode As String, ByVal intTagManagementID As Integer, ByVal intPreferredLocationID As Integer, ByVal strStartingNumber As String, ByVal strEndingNumber As String, ByVal strPONumber As String, ByVal intTagTypeID As Integer, ByVal intColorID As Integer, ByVal intOwnerID As Integer, ByVal dtOrderDate As System.Nullable(Of Date), ByVal dtDeliveryDate As System.Nullable(Of Date), ByVal intTagsPerSet As Integer, ByVal intSets As Integer, ByVal strNotes As String, ByVal strColorName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementSave", New Object() {strAccessCode, intTagManagementID, intPreferredLocationID, strStartingNumber, strEndingNumber, strPONumber, intTagTypeID, intColorID, intOwnerID, dtOrderDate, dtDeliveryDate, intTagsPerSet, intSets, strNotes, strColorName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Matches the Sub form of the save: there is no table, so the caller gets only the
        ''' message.
        ''' </summary>
        Public Sub EndTagManagementSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message for the same reason as in TagManagementSave.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one tag record by ID and, like the save, reports only through the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagManagementDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TagManagementDelete(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The ID and message are sent in the same positions as in TagManagementDetail.
            Dim results() As Object = Me.Invoke("TagManagementDelete", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername})
            ' No return value precedes the message, so it is read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of the delete; pair with EndTagManagementDelete to get the message and to see
        ''' any error from the call.
        ''' </summary>
        Public Function BeginTagManagementDelete(ByVal strAccessCode As String, ByVal lngTagManagementID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagManagementDelete", New Object() {strAccessCode, lngTagManagementID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0 and, through EndInvoke, raises any failure from the
        ''' asynchronous delete.
        ''' </summary>
        Public Sub EndTagManagementDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Lookup call with no key or paging values: only the access code, the message and the
        ''' module, page and user values are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TagTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five arguments; strMessage is second, matching its signature position.
            Dim results() As Object = Me.Invoke("TagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the table in the response, at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the tag type lookup, pairing with EndTagTypeList.
        ''' </summary>
        Public Function BeginTagTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the lookup response: table at index 0, message at index 1.
        ''' </summary>
        Public Function EndTagTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Report query with the same minimal parameter set as TagTypeList and the same two-part
        ''' response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportNonSerializedSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportNonSerializedSKUs(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array has the same shape as the tag type lookup, differing only in the operation
            ' name.
            Dim results() As Object = Me.Invoke("ReportNonSerializedSKUs", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the report request; its table and message come from EndReportNonSerializedSKUs.
        ''' </summary>
        Public Function BeginReportNonSerializedSKUs(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportNonSerializedSKUs", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0, message at index 1, as in the synchronous report call.
        ''' </summary>
        Public Function EndReportNonSerializedSKUs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation name in this attribute and in the Invoke call must keep the exact spelling
        ''' the service publishes, even where it differs from the usual word. This grid takes two
        ''' location values, a string strLocationId and an integer intPreferedLocationId, placed
        ''' after the sort values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IneventoryBySupplierGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IneventoryBySupplierGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strLocationId As String, ByVal intPreferedLocationId As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values; the paging bounds come right after the access code, and both
            ' location values sit between sortdir and the ByRef count, so their order must be
            ' kept.
            Dim results() As Object = Me.Invoke("IneventoryBySupplierGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strLocationId, intPreferedLocationId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Even with the extra location arguments, the response keeps the table, count, message
            ' layout, so the count is still at index 1 and the message at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

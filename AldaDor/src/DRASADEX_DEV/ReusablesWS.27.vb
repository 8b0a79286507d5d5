' Proxies calls from the application to a remote SOAP web service for tickets, ticket images, SKU
' lookups and wave-ticket lists. Each server operation is exposed as a blocking method, and most
' also have a Begin/End pair for asynchronous use. Every method packs its arguments, in
' declaration order, into an object array and passes it to the inherited Invoke or BeginInvoke,
' which serialize it as document/literal wrapped XML under the operation name. The reply comes
' back as an object array holding the return value first, when there is one, then each ByRef
' parameter in order, and the methods copy those slots out with CType. All calls on one instance
' share the endpoint, timeout and credentials held in the inherited SoapHttpClientProtocol state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports AldaDor.DRASADEX_DEV

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces set here are what the server
        ''' matches the message against. Invoke finds this attribute through the operation-name
        ''' string passed to it. So that string, this method's name and the action must stay in
        ''' step, and the Begin/End pair below relies on the same metadata.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_TicketSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApp_TicketSave(ByVal strAccessCode As String, ByRef lngTicketID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal strDescription As String, ByVal lngUserID As Long, ByVal lngSeverityID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' ByRef values also go out in the request, so whatever lngTicketID and strMessage hold
            ' on entry is sent. The array must list arguments in the same order as this method's
            ' parameters, because the serializer pairs each entry with the parameter at that
            ' position to name its XML element.
            Dim results() As Object = Me.Invoke("TicketApp_TicketSave", New Object() {strAccessCode, lngTicketID, lngLocationID, lngTicketCategoryID, strDescription, lngUserID, lngSeverityID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so the reply starts directly with the ByRef values: index
            ' 0 is the ticket ID and index 1 the message. For example, a reply of {42, "ok"}
            ' leaves the caller's lngTicketID at 42 and strMessage at "ok". If Invoke throws,
            ' neither assignment runs and both variables keep their input values.
            lngTicketID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The ByRef parameters become ByVal here because their values are only needed to build the
        ''' request, and their returned values are collected by EndTicketApp_TicketSave. The
        ''' callback runs when the reply arrives, and asyncState is handed back unchanged through
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function BeginTicketApp_TicketSave(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal strDescription As String, ByVal lngUserID As Long, ByVal lngSeverityID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This method carries no SOAP attribute of its own. BeginInvoke resolves the operation
            ' from the name string against the attributed synchronous method.
            Return Me.BeginInvoke("TicketApp_TicketSave", New Object() {strAccessCode, lngTicketID, lngLocationID, lngTicketCategoryID, strDescription, lngUserID, lngSeverityID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginTicketApp_TicketSave. EndInvoke waits if the
        ''' reply has not yet arrived, and any SOAP fault or transport failure surfaces here rather
        ''' than in the Begin call.
        ''' </summary>
        Public Sub EndTicketApp_TicketSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot layout as the synchronous Sub: the ID is first and the message
            ' second.
            lngTicketID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' This operation returns a value, so the reply slots shift: index 0 carries the DataTable,
        ''' and the ByRef message moves to index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_TicketSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketApp_TicketSearch(ByVal strAccessCode As String, ByVal strSearchtext As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sent with its current value even though only the returned value is
            ' read back. A SOAP fault arrives as a SoapException and a network failure as a
            ' WebException, both thrown from Invoke before strMessage is touched.
            Dim results() As Object = Me.Invoke("TicketApp_TicketSearch", New Object() {strAccessCode, strSearchtext, strMessage, strModuleName, strPageName, strUserName})
            ' The message is assigned before the cast of slot 0. If that cast then fails,
            ' strMessage is already updated while no table is returned.
            strMessage = CType(results(1),String)
            ' When the reply's table slot is Nothing, CType yields Nothing rather than an empty
            ' table, so callers should check before reading Rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only starts the request; the table and message are obtained by passing the returned
        ''' IAsyncResult to EndTicketApp_TicketSearch.
        ''' </summary>
        Public Function BeginTicketApp_TicketSearch(ByVal strAccessCode As String, ByVal strSearchtext As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_TicketSearch", New Object() {strAccessCode, strSearchtext, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same slot order as the synchronous search: table at index 0, message at index 1.
        ''' </summary>
        Public Function EndTicketApp_TicketSearch(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This Sub's only ByRef parameter is strMessage, so the message sits at index 0 of the
        ''' reply. In the functions of this class, index 0 holds the return value instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_ChangeStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApp_ChangeStatus(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngStatusID As Long, ByVal lngRejectReasonID As Long, ByVal lngTicketIssueID As Long, ByVal lngDeviceID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The coordinates travel as strings and the IDs as Long values, exactly as given. No
            ' range or format check happens on this side, so any rule on valid IDs or coordinate
            ' text is applied only by the server.
            Dim results() As Object = Me.Invoke("TicketApp_ChangeStatus", New Object() {strAccessCode, lngTicketID, lngStatusID, lngRejectReasonID, lngTicketIssueID, lngDeviceID, strXCoordinate, strYCoordinate, strNotes, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors the synchronous ChangeStatus argument list so that both paths produce the same
        ''' request body.
        ''' </summary>
        Public Function BeginTicketApp_ChangeStatus(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngStatusID As Long, ByVal lngRejectReasonID As Long, ByVal lngTicketIssueID As Long, ByVal lngDeviceID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_ChangeStatus", New Object() {strAccessCode, lngTicketID, lngStatusID, lngRejectReasonID, lngTicketIssueID, lngDeviceID, strXCoordinate, strYCoordinate, strNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, matching the synchronous Sub, because there is no return
        ''' value ahead of it.
        ''' </summary>
        Public Sub EndTicketApp_ChangeStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute with base64Binary makes the byte array travel as base64 text
        ''' inside its element. This grows the payload to about four thirds of the image size, for
        ''' example 3,000,000 bytes become 4,000,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApp_SaveImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApp_SaveImage(ByVal strAccessCode As String, ByVal lngTicketID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The whole image is serialized into one request body, so memory use grows with the
            ' image size and the inherited Timeout covers the entire upload. The message lands at
            ' index 0 because this is a Sub.
            Dim results() As Object = Me.Invoke("TicketApp_SaveImage", New Object() {strAccessCode, lngTicketID, imgImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This method lacks the base64Binary attribute on imgImage. Serialization follows the
        ''' attributed synchronous method's metadata, found by the operation name, so the image
        ''' still goes out as base64.
        ''' </summary>
        Public Function BeginTicketApp_SaveImage(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal imgImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketApp_SaveImage", New Object() {strAccessCode, lngTicketID, imgImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 holds the message, as in the synchronous TicketApp_SaveImage.
        ''' </summary>
        Public Sub EndTicketApp_SaveImage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Besides the message, this call takes only the access code and the module, page and user
        ''' name strings, so no argument narrows what the server returns. The table comes back in
        ''' slot 0 and the message in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSTransactionDurations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSTransactionDurations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUs_NSTransactionDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request as SKUs_NSTransactionDurations without waiting; the result is
        ''' read through EndSKUs_NSTransactionDurations.
        ''' </summary>
        Public Function BeginSKUs_NSTransactionDurations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSTransactionDurations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply in the same order as the blocking call.
        ''' </summary>
        Public Function EndSKUs_NSTransactionDurations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Replaces the access code, message and name arguments with a single SystemAuditModel that
        ''' is both sent and returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSTransactionDurations_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSTransactionDurations_WithLog(ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel) As System.Data.DataTable
            ' The model is serialized by XmlSerializer into the request, so its public read/write
            ' members are written to the message. If the variable is Nothing, that is what goes
            ' into the request.
            Dim results() As Object = Me.Invoke("SKUs_NSTransactionDurations_WithLog", New Object() {objSystemAuditModel})
            ' The variable is rebound to the instance deserialized from slot 1, not updated in
            ' place. Any other reference the caller kept to the original object still sees the old
            ' values.
            objSystemAuditModel = CType(results(1),AldaDor.DRASADEX_DEV.SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the model ByVal, because the server's returned copy is only available through
        ''' EndSKUs_NSTransactionDurations_WithLog.
        ''' </summary>
        Public Function BeginSKUs_NSTransactionDurations_WithLog(ByVal objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSTransactionDurations_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the caller's variable here to have it replaced with the model from slot 1, while
        ''' the table is returned from slot 0.
        ''' </summary>
        Public Function EndSKUs_NSTransactionDurations_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),AldaDor.DRASADEX_DEV.SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as SKUs_NSTransactionDurations but uses its own operation name and
        ''' SOAP action. It also returns the table in slot 0 and the message in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSDisplayTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSDisplayTypes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUs_NSDisplayTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of SKUs_NSDisplayTypes; complete it with EndSKUs_NSDisplayTypes and
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function BeginSKUs_NSDisplayTypes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSDisplayTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKUs_NSDisplayTypes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Follows the same audit-model pattern as SKUs_NSTransactionDurations_WithLog, under the
        ''' display-types operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_NSDisplayTypes_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUs_NSDisplayTypes_WithLog(ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUs_NSDisplayTypes_WithLog", New Object() {objSystemAuditModel})
            ' As with the other WithLog call, the caller's model reference is swapped for the
            ' deserialized reply object.
            objSystemAuditModel = CType(results(1),AldaDor.DRASADEX_DEV.SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The returned model reaches the caller only through EndSKUs_NSDisplayTypes_WithLog.
        ''' </summary>
        Public Function BeginSKUs_NSDisplayTypes_WithLog(ByVal objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_NSDisplayTypes_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Function EndSKUs_NSDisplayTypes_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As AldaDor.DRASADEX_DEV.SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),AldaDor.DRASADEX_DEV.SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn and sortdir are
        ''' forwarded unchanged. This side does not compare start with end or restrict the sort
        ''' strings, so the server alone decides paging and ordering.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_GridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The Integer arguments are boxed into the array as they are. For example, asking for
            ' records 21 through 40 sends 21 and 40 as two separate elements, and a second page
            ' needs a new call with new bounds.
            Dim results() As Object = Me.Invoke("WaveTickets_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Builds the same argument array as WaveTickets_GridView so that paged requests look
        ''' identical on both paths.
        ''' </summary>
        Public Function BeginWaveTickets_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table in slot 0, message in slot 1, as in the blocking grid call.
        ''' </summary>
        Public Function EndWaveTickets_GridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so one reply can hold several tables. The
        ''' ticket ID here is an Integer, unlike the Long IDs of the TicketApp methods.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTicketDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTicketDetails(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("WaveTicketDetails", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' If slot 0 holds something other than a DataSet, CType throws InvalidCastException,
            ' after strMessage has already been set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the details request; EndWaveTicketDetails later returns the DataSet.
        ''' </summary>
        Public Function BeginWaveTicketDetails(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTicketDetails", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with an IAsyncResult from BeginWaveTicketDetails; one from another Begin
        ''' method does not describe this reply.
        ''' </summary>
        Public Function EndWaveTicketDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This is one of several lookups (categories, severity, applications, browsers, projects,
        ''' users) with the same signature that differ only in operation name and SOAP action.
        ''' Adding another means changing the attribute, the method name and the Invoke string
        ''' together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Categories", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Categories(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Categories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginWaveTickets_Categories(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Categories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndWaveTickets_Categories(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same signature and slot layout as WaveTickets_Categories, under the severity
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Severity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Severity(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Severity", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the severity lookup.
        ''' </summary>
        Public Function BeginWaveTickets_Severity(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Severity", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndWaveTickets_Severity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same lookup shape, under the applications operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Applications", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Applications(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Applications", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the applications lookup; finish it with
        ''' EndWaveTickets_Applications.
        ''' </summary>
        Public Function BeginWaveTickets_Applications(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Applications", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndWaveTickets_Applications(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same lookup shape, under the browsers operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Browsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Browsers(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Browsers", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the browsers lookup.
        ''' </summary>
        Public Function BeginWaveTickets_Browsers(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Browsers", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndWaveTickets_Browsers(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same lookup shape, under the projects operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Projects", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Projects(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveTickets_Projects", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the projects lookup.
        ''' </summary>
        Public Function BeginWaveTickets_Projects(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Projects", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndWaveTickets_Projects(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same lookup shape, under the users operation. It is offered only as a blocking
        ''' call, so it holds the calling thread until the reply or the inherited Timeout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Users", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Users(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends the message with its input value, like the other lookups.
            Dim results() As Object = Me.Invoke("WaveTickets_Users", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message and slot 0 the users table, which is Nothing if the reply
            ' carried none.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

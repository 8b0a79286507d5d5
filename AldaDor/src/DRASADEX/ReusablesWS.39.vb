' Client proxy methods that call operations on a SOAP web service over HTTP and return the
' server's DataTable results and output values. Each operation has a blocking method that calls
' Invoke, and most also have a Begin/End pair that starts the same call with BeginInvoke and
' finishes it with EndInvoke. Arguments go out in an object array whose order must match the
' method's parameter order. Replies come back as an object array holding the return value first,
' then each ByRef value in declaration order. All methods share the base protocol's settings, such
' as its Url and Timeout.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal wrapped style puts one element, named after the operation, in the
        ''' request body, with the seven arguments as child elements. The action string here is what
        ''' identifies the call to the server, so it must equal the one the service declares.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedReceive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedReceive(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' strMessage is ByRef, so it is sent with its current value as well as read back. Each
            ' value is serialized under the name of the parameter in the same position of the
            ' signature. Adding a parameter therefore means changing the signature, this array and
            ' the Begin method together.
            Dim results() As Object = Me.Invoke("LocationsAllowedReceive", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName})
            ' Index 1 is used because index 0 always holds the function's return value, and the
            ' only ByRef parameter follows it. If Invoke throws, for example on a SOAP fault, this
            ' line never runs and the caller's strMessage keeps its old value.
            strMessage = CType(results(1),String)
            ' CType raises InvalidCastException if the deserialized reply is not a DataTable. A
            ' Nothing reply passes through as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. strMessage is ByVal here because its returned
        ''' value only arrives through EndLocationsAllowedReceive, which must be given the
        ''' IAsyncResult this method returns.
        ''' </summary>
        Public Function BeginLocationsAllowedReceive(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the reply arrives, and asyncState is handed back on the
            ' IAsyncResult so the caller can tell concurrent calls apart.
            Return Me.BeginInvoke("LocationsAllowedReceive", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginLocationsAllowedReceive completes and rethrows any
        ''' error that call raised. The reply layout matches the blocking version: the table at 0
        ''' and the message at 1.
        ''' </summary>
        Public Function EndLocationsAllowedReceive(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as LocationsAllowedReceive but without a page name. Six values go out, and
        ''' the reply again carries the table and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedReceiveToteGroupingOnly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedReceiveToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The name passed to Invoke must match this method's name, because the base class uses
            ' it to find the method's SOAP metadata.
            Dim results() As Object = Me.Invoke("LocationsAllowedReceiveToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the call. Each IAsyncResult must go to
        ''' EndLocationsAllowedReceiveToteGroupingOnly, since it is tied to the operation that
        ''' started it.
        ''' </summary>
        Public Function BeginLocationsAllowedReceiveToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedReceiveToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLocationsAllowedReceiveToteGroupingOnly(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Ship-side counterpart with the same six arguments and the same reply layout as the
        ''' receive tote-grouping operation. Only the action and the operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsAllowedShipToteGroupingOnly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsAllowedShipToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A swapped argument order would still compile, because every value is boxed into
            ' Object. Since lngLocationID and lngDeviceID are both Long, a swap would not even
            ' fail at serialization, so they must stay in signature order.
            Dim results() As Object = Me.Invoke("LocationsAllowedShipToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the ship call. Its result comes only from
        ''' EndLocationsAllowedShipToteGroupingOnly.
        ''' </summary>
        Public Function BeginLocationsAllowedShipToteGroupingOnly(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsAllowedShipToteGroupingOnly", New Object() {strAccessCode, lngLocationID, lngDeviceID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two-slot reply as the blocking method.
        ''' </summary>
        Public Function EndLocationsAllowedShipToteGroupingOnly(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged lookup. The caller supplies a record window, a filter string and a sort column and
        ''' direction, and gets back the table plus a total row count through intTotalRows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRTIsByInventorySKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRTIsByInventorySKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The window bounds, filter and sort strings are sent as given, with no check on the
            ' client. For example, a start of 1 and an end of 25 reach the service unchanged, and
            ' an inverted window is left to the server. intTotalRows is also sent out because it
            ' is ByRef.
            Dim results() As Object = Me.Invoke("LocationRTIsByInventorySKU", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName})
            ' Two ByRef parameters make a three-slot reply: the table at 0, intTotalRows at 1 and
            ' strMessage at 2, following their order in the signature. Swapping the two ByRef
            ' parameters in the signature would swap these indexes.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The return comes last, so both ByRef values are already assigned when the caller
            ' receives the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both output values are ByVal here and come back only through
        ''' EndLocationRTIsByInventorySKU.
        ''' </summary>
        Public Function BeginLocationRTIsByInventorySKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRTIsByInventorySKU", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndLocationRTIsByInventorySKU(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count sits at index 1 even though the ByRef parameters are ninth and tenth in
            ' the argument list. Reply indexes count only the return value and the outputs.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paged pattern as the SKU lookup, but narrowed by location and an aging type string
        ''' instead of a SKU ID. Thirteen values go out and three come back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRTIsByInventoryAging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRTIsByInventoryAging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' strAgingType is fifth, between intLocationID and filterDynamic. It must stay aligned
            ' with the signature so that it is serialized under its own parameter name.
            Dim results() As Object = Me.Invoke("LocationRTIsByInventoryAging", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, strAgingType, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName})
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLocationRTIsByInventoryAging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRTIsByInventoryAging", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, strAgingType, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the count from index 1 and the message from index 2, the same as the blocking
        ''' aging lookup.
        ''' </summary>
        Public Function EndLocationRTIsByInventoryAging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub rather than a Function, so the reply has no return slot. The audit model
        ''' is the only value that comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MergeSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MergeSKUs(ByRef objSystemAuditModel As SystemAuditModel, ByVal intSKUID As Integer, ByVal intMergeSKUID As Integer)
            ' The SystemAuditModel object is XML-serialized into the request, so only the members
            ' that XmlSerializer can write reach the service.
            Dim results() As Object = Me.Invoke("MergeSKUs", New Object() {objSystemAuditModel, intSKUID, intMergeSKUID})
            ' Index 0 holds the ByRef audit model here, because a Sub has no return value to
            ' occupy that slot. The caller's variable is reassigned to the object read from the
            ' reply.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Sends the audit model in its current state. Whatever the service returns for it arrives
        ''' only through EndMergeSKUs.
        ''' </summary>
        Public Function BeginMergeSKUs(ByVal objSystemAuditModel As SystemAuditModel, ByVal intSKUID As Integer, ByVal intMergeSKUID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MergeSKUs", New Object() {objSystemAuditModel, intSKUID, intMergeSKUID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like MergeSKUs, this reads the returned audit model from index 0.
        ''' </summary>
        Public Sub EndMergeSKUs(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Paged ticket listing that adds a location, a status filter ID, a duration ID, and start
        ''' and end dates passed as strings. The total record count returns through
        ''' intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTicketGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The dates are sent as strings and are not parsed on the client, so the caller must
            ' format them the way the service expects. Sixteen values go out in signature order.
            Dim results() As Object = Me.Invoke("ServiceTicketGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same three-slot reply as the other paged calls: the table at 0, the count at 1 and
            ' the message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The count and message sent here are starting values only; the results
        ''' come back through EndServiceTicketGridView.
        ''' </summary>
        Public Function BeginServiceTicketGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceTicketGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndServiceTicketGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid of tickets narrowed by lngTicketID, with the same count and message outputs
        ''' as the other paged calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketsServiceTicketsGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketsServiceTicketsGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTicketID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values go out, with lngTicketID fourth, right after the window bounds.
            Dim results() As Object = Me.Invoke("TicketsServiceTicketsGrid", New Object() {strAccessCode, intStartRec, intEndRec, lngTicketID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTicketsServiceTicketsGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTicketID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketsServiceTicketsGrid", New Object() {strAccessCode, intStartRec, intEndRec, lngTicketID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The count comes from index 1 and the message from index 2, as in the blocking form.
        ''' </summary>
        Public Function EndTicketsServiceTicketsGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the rows for one service transaction ID, returning a table and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTicketDetail(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only strMessage is ByRef, so the reply has two slots.
            Dim results() As Object = Me.Invoke("ServiceTicketDetail", New Object() {strAccessCode, intServiceTransactionID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginServiceTicketDetail(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceTicketDetail", New Object() {strAccessCode, intServiceTransactionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndServiceTicketDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A write call with no table result. The only value read back is strMessage, so it is the
        ''' caller's only feedback from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServiceTicketSave(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByVal strBarcode As String, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intTimeValue As Integer, ByVal decCostValue As Decimal, ByVal intOccurrenceValue As Integer, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' decCostValue is serialized as an XML decimal, which keeps its exact digits.
            ' intQuantity, intTimeValue and intOccurrenceValue go out as plain integers.
            Dim results() As Object = Me.Invoke("ServiceTicketSave", New Object() {strAccessCode, intServiceTransactionID, strBarcode, intSKUID, intQuantity, intTimeValue, decCostValue, intOccurrenceValue, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' Because this is a Sub, strMessage is at index 0 rather than 1. Reading index 1, as
            ' the Function methods do, would go past the end of this one-element reply and throw.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking save. Its message arrives only through EndServiceTicketSave.
        ''' </summary>
        Public Function BeginServiceTicketSave(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByVal strBarcode As String, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intTimeValue As Integer, ByVal decCostValue As Decimal, ByVal intOccurrenceValue As Integer, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceTicketSave", New Object() {strAccessCode, intServiceTransactionID, strBarcode, intSKUID, intQuantity, intTimeValue, decCostValue, intOccurrenceValue, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, matching the blocking save.
        ''' </summary>
        Public Sub EndServiceTicketSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Looks up rows for one SKU using a count type string, returning a table and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTVRecordsRTIBySKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTVRecordsRTIBySKU(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strCountType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strCountType is passed through verbatim; the client does not check it against any
            ' list of values.
            Dim results() As Object = Me.Invoke("GetTVRecordsRTIBySKU", New Object() {strAccessCode, intSKUID, strCountType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetTVRecordsRTIBySKU(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strCountType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTVRecordsRTIBySKU", New Object() {strAccessCode, intSKUID, strCountType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at 0 and message at 1, as in the blocking form.
        ''' </summary>
        Public Function EndGetTVRecordsRTIBySKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' List call whose only inputs are an access code, a module name and a user name. It
        ''' returns a table and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ToteGroupingLabelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToteGroupingLabelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Four values go out, with strMessage second, before strModuleName, matching the
            ' signature.
            Dim results() As Object = Me.Invoke("ToteGroupingLabelList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginToteGroupingLabelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ToteGroupingLabelList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes BeginToteGroupingLabelList and reads the same two slots.
        ''' </summary>
        Public Function EndToteGroupingLabelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same inputs and reply layout as the label list, for a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ToteGroupingPalletSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToteGroupingPalletSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ToteGroupingPalletSizeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginToteGroupingPalletSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ToteGroupingPalletSizeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndToteGroupingPalletSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Narrows by location and pallet size ID, returning a table and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFullPalletSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUFullPalletSizeList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngPalletSizeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values go out, with both Long IDs before strMessage, as in the signature.
            Dim results() As Object = Me.Invoke("SKUFullPalletSizeList", New Object() {strAccessCode, lngLocationID, lngPalletSizeID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client-side SOAP proxy calls for cycle counts, trailer shipment checks, an MRP order update and
' holidays, all sent through the SoapHttpClientProtocol base so every call shares its endpoint and
' connection settings. Operations come as a blocking call built on Invoke and as a Begin/End pair
' built on BeginInvoke and EndInvoke, and each End must receive the IAsyncResult its own Begin
' returned. Arguments are packed into an object array in the order of the service's message
' parameters. Replies come back as an object array holding the return value first, when there is
' one, and then the ByRef outputs in declaration order. Each operation takes an access code plus
' caller names and hands back a status text through strMessage.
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
        ''' Starts the call without blocking; the five values go out in this order, and the reply is
        ''' read only by EndTrailerShipmentsNoTime once the callback fires or the caller waits on
        ''' the returned IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerShipmentsNoTime(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsNoTime", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginTrailerShipmentsNoTime, blocking if the reply has not
        ''' arrived, and rethrows any SOAP fault or transport error raised by the request.
        ''' </summary>
        Public Function EndTrailerShipmentsNoTime(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message because the Boolean return value takes slot 0; a reply of
            ' {True, "done"} sets strMessage to "done" and returns True.
            strMessage = CType(results(1),String)
            ' With Option Strict Off, CType on a Nothing slot yields False instead of throwing, so
            ' a missing element reads as failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Document/literal with wrapped parameters, so the arguments travel as child elements of
        ''' one wrapper element named after the operation, and the action string must match what the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleCountGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The ByRef count and message are sent with their current values too, so the service
            ' receives them as in-out parameters; the array order must stay aligned with the
            ' signature or values land in the wrong elements.
            Dim results() As Object = Me.Invoke("CycleCountGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout is {table, total count, message}; for a page covering records 1 to 50
            ' of 250 matches, results would be {50-row table, 250, ""}, and intTotalRecCount lets
            ' the caller size its pager beyond the current page.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous variant takes the count and message ByVal because they only supply
        ''' request values here; their updated values come back through EndCycleCountGridView.
        ''' </summary>
        Public Function BeginCycleCountGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same reply layout as the blocking call, so slot 1 is the total count and slot 2 the
        ''' message, with the table in slot 0.
        ''' </summary>
        Public Function EndCycleCountGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same binding style as the other operations; only the action string and the element names
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleCountDetail(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The message is sent as an in-out value; only the ID and the caller names identify
            ' what to load.
            Dim results() As Object = Me.Invoke("CycleCountDetail", New Object() {strAccessCode, intCycleCountID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            ' If the service sends a different type than DataSet the explicit conversion throws
            ' InvalidCastException; a missing element gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begins the detail request; the DataSet and message are collected later by
        ''' EndCycleCountDetail.
        ''' </summary>
        Public Function BeginCycleCountDetail(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountDetail", New Object() {strAccessCode, intCycleCountID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the detail reply arrives and reads it in the same {DataSet, message} layout
        ''' as the blocking call.
        ''' </summary>
        Public Function EndCycleCountDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Mapped to a Sub because the operation returns nothing, which shifts every output one
        ''' slot lower than in the Function-based calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CycleCountSave(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByVal intPreferredLocationID As Integer, ByVal dtCycleDate As Date, ByVal intSKUID As Integer, ByVal intCycleCount As Integer, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Order here is ID, location, date, SKU, count, flag type, then the message and caller
            ' names; swapping two Integer arguments would compile but send wrong values.
            Dim results() As Object = Me.Invoke("CycleCountSave", New Object() {strAccessCode, intCycleCountID, intPreferredLocationID, dtCycleDate, intSKUID, intCycleCount, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value the message is the only output, so it sits in slot 0 instead of
            ' slot 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the save without blocking; any save error surfaces only when EndCycleCountSave is
        ''' called.
        ''' </summary>
        Public Function BeginCycleCountSave(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByVal intPreferredLocationID As Integer, ByVal dtCycleDate As Date, ByVal intSKUID As Integer, ByVal intCycleCount As Integer, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountSave", New Object() {strAccessCode, intCycleCountID, intPreferredLocationID, dtCycleDate, intSKUID, intCycleCount, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save; slot 0 is the message for the same reason as in the blocking call.
        ''' </summary>
        Public Sub EndCycleCountSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Another void operation, so its single output is read from slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CycleCountDelete(ByVal strAccessCode As String, ByVal lngCycleCountID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends the ID, the in-out message and the caller names in signature order.
            Dim results() As Object = Me.Invoke("CycleCountDelete", New Object() {strAccessCode, lngCycleCountID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begins the delete; nothing is known about success until EndCycleCountDelete returns or
        ''' throws.
        ''' </summary>
        Public Function BeginCycleCountDelete(ByVal strAccessCode As String, ByVal lngCycleCountID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountDelete", New Object() {strAccessCode, lngCycleCountID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the delete reply and copies out the message from slot 0.
        ''' </summary>
        Public Sub EndCycleCountDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The date, status, count and SKU all travel as strings, so any parsing or validation of
        ''' those values happens on the service side, and the location is an Integer despite its
        ''' prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleCountImport(ByVal strAccessCode As String, ByVal strCycleCountDate As String, ByVal strStatus As String, ByVal strCycleCount As String, ByVal strSKU As String, ByVal lngLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Ten values go out in signature order, with the message last among the in-out values
            ' before the caller names.
            Dim results() As Object = Me.Invoke("CycleCountImport", New Object() {strAccessCode, strCycleCountDate, strStatus, strCycleCount, strSKU, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Reply is {table, message}; a Nothing table converts to Nothing rather than an empty
            ' table, so callers must check before binding.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the import; the result table and message come back through EndCycleCountImport.
        ''' </summary>
        Public Function BeginCycleCountImport(ByVal strAccessCode As String, ByVal strCycleCountDate As String, ByVal strStatus As String, ByVal strCycleCount As String, ByVal strSKU As String, ByVal lngLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountImport", New Object() {strAccessCode, strCycleCountDate, strStatus, strCycleCount, strSKU, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the import reply in the same {table, message} layout as the blocking call.
        ''' </summary>
        Public Function EndCycleCountImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A void operation with two outputs: the history ID created for the comment and the status
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCount_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CycleCount_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intCycleCountID As Integer, ByRef intCycleCountHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The comment text precedes the cycle count ID, matching the service's parameter
            ' order.
            Dim results() As Object = Me.Invoke("CycleCount_AddComment", New Object() {strAccessCode, strComment, intCycleCountID, intCycleCountHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' Outputs follow declaration order, so the history ID is slot 0 and the message slot
            ' 1; a Nothing slot converts to 0.
            intCycleCountHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both outputs are ByVal here and return only through EndCycleCount_AddComment.
        ''' </summary>
        Public Function BeginCycleCount_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intCycleCountID As Integer, ByVal intCycleCountHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCount_AddComment", New Object() {strAccessCode, strComment, intCycleCountID, intCycleCountHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must read the same two slots in the same order as the blocking call, since EndInvoke
        ''' returns the identical layout.
        ''' </summary>
        Public Sub EndCycleCount_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intCycleCountHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intCycleCountHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Void operation that records an attachment against a history ID, sending the file name
        ''' and the FilePathOnS3Bucket value as plain strings; it transfers no file content itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCount_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CycleCount_SaveAttachment(ByVal strAccessCode As String, ByVal cyclecounthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The history ID is a Long and is sent ahead of the file name and path.
            Dim results() As Object = Me.Invoke("CycleCount_SaveAttachment", New Object() {strAccessCode, cyclecounthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only output, hence slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the attachment save; its message is read by EndCycleCount_SaveAttachment.
        ''' </summary>
        Public Function BeginCycleCount_SaveAttachment(ByVal strAccessCode As String, ByVal cyclecounthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCount_SaveAttachment", New Object() {strAccessCode, cyclecounthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the attachment save and copies the message from slot 0.
        ''' </summary>
        Public Sub EndCycleCount_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged grid like CycleCountGridView, but the location comes first and as a Long, so
        ''' argument order differs between the two grid calls even though their outputs match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The count and message travel as in-out values in slots 7 and 8 of the request array.
            Dim results() As Object = Me.Invoke("CheckShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout is {table, total count, message}, identical to the other grid
            ' operations.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the shipment grid request; the count and message are ByVal here and return
        ''' through EndCheckShipmentGridView.
        ''' </summary>
        Public Function BeginCheckShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three-slot layout as the blocking call.
        ''' </summary>
        Public Function EndCheckShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one trailer shipment by its Long ID and returns a single table, unlike
        ''' CycleCountDetail which returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request order is the access code, the ID, the in-out message, then the caller names.
            Dim results() As Object = Me.Invoke("CheckShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' Reply is {table, message}, so the message sits in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the detail request; results are read by EndCheckShipmentDetail.
        ''' </summary>
        Public Function BeginCheckShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the detail reply and unpacks it like the blocking call.
        ''' </summary>
        Public Function EndCheckShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pages through the line items of one shipment, keyed by the Long shipment ID instead of a
        ''' location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckShipmentLineItemGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging bounds, filter and sort values follow the ID in the same positions as in
            ' CheckShipmentGridView.
            Dim results() As Object = Me.Invoke("CheckShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Total count in slot 1 lets the caller page beyond the rows returned in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the line-item grid request without blocking.
        ''' </summary>
        Public Function BeginCheckShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same three-slot reply layout as the blocking call.
        ''' </summary>
        Public Function EndCheckShipmentLineItemGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Void operation whose parameter order differs from the others: the user name comes before
        ''' the message and there is no user name at the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPUpdateOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPUpdateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Array order must follow that differing signature, with the user name fourth and the
            ' message fifth.
            Dim results() As Object = Me.Invoke("MRPUpdateOrder", New Object() {strAccessCode, intMRPID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            ' The message is the only output, so it is read from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the order update; its outcome is known only after EndMRPUpdateOrder.
        ''' </summary>
        Public Function BeginMRPUpdateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPUpdateOrder", New Object() {strAccessCode, intMRPID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the update and copies the message from slot 0.
        ''' </summary>
        Public Sub EndMRPUpdateOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged holiday grid that takes a status filter ID where the cycle count grid takes a
        ''' location ID; every other argument sits in the same position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidayGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HolidayGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The count and message are sent as in-out values at positions 7 and 8.
            Dim results() As Object = Me.Invoke("HolidayGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the total count and slot 2 the message, with the table in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the holiday grid request; the outputs return through EndHolidayGridView.
        ''' </summary>
        Public Function BeginHolidayGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidayGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same {table, count, message} layout as the blocking call.
        ''' </summary>
        Public Function EndHolidayGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one holiday by its Long ID and returns a single table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidayDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HolidayDetail(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Request order is the access code, the ID, the in-out message, then the caller names.
            Dim results() As Object = Me.Invoke("HolidayDetail", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername})
            ' Reply is {table, message}; a Nothing message slot leaves strMessage as Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the holiday detail request without blocking.
        ''' </summary>
        Public Function BeginHolidayDetail(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidayDetail", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the reply and unpacks it in the same {table, message} layout as
        ''' HolidayDetail.
        ''' </summary>
        Public Function EndHolidayDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

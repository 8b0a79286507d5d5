' Exposes SOAP operations for purchase orders, their files and items, repair types and RTI
' receiving as methods on a client derived from SoapHttpClientProtocol. Each operation comes as a
' triple: a synchronous method marked with SoapDocumentMethodAttribute, a Begin method that starts
' the same call, and an End method that finishes it. All three pass the operation name string to
' the base class. The base class serializes the argument array into a wrapped literal request and
' hands back the response's out values as an object array. Each method copies entries of that
' array into ByRef parameters or its return value by position, so every index must match the
' response layout. Every operation also sends an access code, a message and module, page and user
' strings.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction and the request and response namespaces. Wrapped
        ''' style places the arguments as child elements of a single element named after the
        ''' operation, and Literal writes them by schema rather than SOAP encoding. The Begin and
        ''' End methods carry no attribute because the base class finds this metadata through the
        ''' operation name string they pass.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderSave(ByVal strAccessCode As String, ByRef lngPurchaseOrderID As Long, ByVal strPODate As String, ByVal intStatusID As Integer, ByVal intLocationID As Integer, ByVal intShipToID As Integer, ByVal Total As Decimal, ByVal strReferenceNumber As String, ByVal intOwnerID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByVal bolApproved As Boolean, ByVal strApprovedBy As String, ByVal strApprovedOn As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Arguments go in declaration order. The ByRef lngPurchaseOrderID and strMessage are
            ' included, so their current values are sent to the service as well as read back.
            ' Invoke blocks until the response arrives and throws if the call fails or the service
            ' returns a SOAP fault.
            Dim results() As Object = Me.Invoke("PurchaseOrderSave", New Object() {strAccessCode, lngPurchaseOrderID, strPODate, intStatusID, intLocationID, intShipToID, Total, strReferenceNumber, intOwnerID, strContactName, strContactPhone, strContactEmail, strNotes, bolApproved, strApprovedBy, strApprovedOn, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, results holds only the out values in declaration order: index
            ' 0 is the purchase order ID and index 1 is the message. A null entry converts to 0
            ' through CType.
            lngPurchaseOrderID = CType(results(0), Long)
            ' Replaces whatever message the caller passed in with the service's reply; a null
            ' entry stays Nothing.
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' Starts the same operation without blocking. The ByRef parameters of the synchronous form
        ''' become plain inputs here, and their new values come back only through
        ''' EndPurchaseOrderSave. callback runs when the call completes, and asyncState is carried
        ''' on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginPurchaseOrderSave(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strPODate As String, ByVal intStatusID As Integer, ByVal intLocationID As Integer, ByVal intShipToID As Integer, ByVal Total As Decimal, ByVal strReferenceNumber As String, ByVal intOwnerID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByVal bolApproved As Boolean, ByVal strApprovedBy As String, ByVal strApprovedOn As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must list the same values in the same order as in PurchaseOrderSave,
            ' because the base class serializes it against that operation's parameter list.
            Return Me.BeginInvoke("PurchaseOrderSave", New Object() {strAccessCode, lngPurchaseOrderID, strPODate, intStatusID, intLocationID, intShipToID, Total, strReferenceNumber, intOwnerID, strContactName, strContactPhone, strContactEmail, strNotes, bolApproved, strApprovedBy, strApprovedOn, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginPurchaseOrderSave. It recovers the ID
        ''' and message that the synchronous form writes to its ByRef parameters.
        ''' </summary>
        Public Sub EndPurchaseOrderSave(ByVal asyncResult As System.IAsyncResult, ByRef lngPurchaseOrderID As Long, ByRef strMessage As String)
            ' EndInvoke waits if the call is still running and rethrows any failure the call
            ' raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positions as the synchronous form: index 0 is the ID and index 1 is the
            ' message.
            lngPurchaseOrderID = CType(results(0), Long)
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' FileData is marked base64Binary, so the byte array travels as base64 text inside the
        ''' request element. A 3-byte chunk becomes 4 characters, so a 300 KB file adds roughly 400
        ''' KB to the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderFileSave(ByVal strAccessCode As String, ByVal intPOID As Long, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Unlike the saves that return nothing, this operation has a Boolean return value.
            ' That value takes results(0) and pushes the message to results(1).
            Dim results() As Object = Me.Invoke("PurchaseOrderFileSave", New Object() {strAccessCode, intPOID, strFileName, FileData, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read at index 1 because the return value fills index 0.
            strMessage = CType(results(1), String)
            ' CType throws InvalidCastException if the entry is not convertible to Boolean; a null
            ' entry converts to False.
            Return CType(results(0), Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the upload without blocking. Pair it with EndPurchaseOrderFileSave to get the
        ''' success flag and the message.
        ''' </summary>
        Public Function BeginPurchaseOrderFileSave(ByVal strAccessCode As String, ByVal intPOID As Long, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order matches PurchaseOrderFileSave, with FileData in fourth place.
            Return Me.BeginInvoke("PurchaseOrderFileSave", New Object() {strAccessCode, intPOID, strFileName, FileData, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean at index 0 and sets the message from index 1, exactly as the
        ''' synchronous form does.
        ''' </summary>
        Public Function EndPurchaseOrderFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke rethrows a fault from the upload here rather than at the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), Boolean)
        End Function
        
        ''' <summary>
        ''' The response is deserialized into a DataTable. No file bytes are unpacked in the code
        ''' shown here, so callers read whatever columns the table carries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPurchaseOrderFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPurchaseOrderFile(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The Long ID and the current message are sent along with the caller context strings.
            Dim results() As Object = Me.Invoke("GetPurchaseOrderFile", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable is the return value at index 0, so the single out value, the message,
            ' is at index 1.
            strMessage = CType(results(1), String)
            ' If the response holds no table, this returns Nothing, and callers must check before
            ' reading rows.
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async form of the file fetch; strMessage is input only here and comes back through
        ''' EndGetPurchaseOrderFile.
        ''' </summary>
        Public Function BeginGetPurchaseOrderFile(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay identical to GetPurchaseOrderFile.
            Return Me.BeginInvoke("GetPurchaseOrderFile", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End half of the fetch, returning the table and setting the message.
        ''' </summary>
        Public Function EndGetPurchaseOrderFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same layout as the synchronous form: index 0 is the table and index 1 is the
            ' message.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub whose only out value is strMessage, so the response array has exactly one entry.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderDelete(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The purchase order ID is sent by value; nothing about the order comes back except
            ' the message.
            Dim results() As Object = Me.Invoke("PurchaseOrderDelete", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 here, not 1. With no return value and one ByRef parameter, the message is
            ' the first and only entry.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking; finish it with EndPurchaseOrderDelete.
        ''' </summary>
        Public Function BeginPurchaseOrderDelete(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderDelete", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single message entry; any fault from the delete surfaces from EndInvoke.
        ''' </summary>
        Public Sub EndPurchaseOrderDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 for the same reason as in the synchronous delete.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Shaped like PurchaseOrderDelete but keyed by a file ID; again the message is the only
        ''' out value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderFileDelete(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The file ID is sent by value alongside the current message and context strings.
            Dim results() As Object = Me.Invoke("PurchaseOrderFileDelete", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName})
            ' The one-entry response puts the message at index 0.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' The async start of the file delete; its message comes back through
        ''' EndPurchaseOrderFileDelete.
        ''' </summary>
        Public Function BeginPurchaseOrderFileDelete(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderFileDelete", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginPurchaseOrderFileDelete.
        ''' </summary>
        Public Sub EndPurchaseOrderFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, matching the synchronous file delete.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' intPOItemID is a ByRef Long that is both sent and replaced. The service's reply at index
        ''' 0 overwrites the caller's value, the same way PurchaseOrderSave handles its ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderItemSave(ByVal strAccessCode As String, ByRef intPOItemID As Long, ByVal intPOID As Integer, ByVal intServiceID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The item ID is sent in second place, ahead of the order, service, SKU and quantity
            ' values, matching the declared parameters.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemSave", New Object() {strAccessCode, intPOItemID, intPOID, intServiceID, intSKUID, intQuantity, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 holds the item ID because it is the first ByRef parameter; a null entry
            ' becomes 0.
            intPOItemID = CType(results(0), Long)
            ' Index 1 is the message, the second ByRef parameter.
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' Starts the item save; the updated item ID is available only from
        ''' EndPurchaseOrderItemSave.
        ''' </summary>
        Public Function BeginPurchaseOrderItemSave(ByVal strAccessCode As String, ByVal intPOItemID As Long, ByVal intPOID As Integer, ByVal intServiceID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The values and order must stay the same as in PurchaseOrderItemSave.
            Return Me.BeginInvoke("PurchaseOrderItemSave", New Object() {strAccessCode, intPOItemID, intPOID, intServiceID, intSKUID, intQuantity, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers both out values from the finished call.
        ''' </summary>
        Public Sub EndPurchaseOrderItemSave(ByVal asyncResult As System.IAsyncResult, ByRef intPOItemID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Positions match the synchronous save: index 0 is the item ID and index 1 is the
            ' message.
            intPOItemID = CType(results(0), Long)
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' Both the item ID and the order ID are sent as Integers, and only the message comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POItemDelete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal intPOID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message is sent in fourth place, after the two IDs, as declared.
            Dim results() As Object = Me.Invoke("POItemDelete", New Object() {strAccessCode, intPOItemID, intPOID, strMessage, strModuleName, strPageName, strUserName})
            ' The single out value puts the message at index 0.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' The async start of the item delete.
        ''' </summary>
        Public Function BeginPOItemDelete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal intPOID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemDelete", New Object() {strAccessCode, intPOItemID, intPOID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the item delete and reads its one message entry.
        ''' </summary>
        Public Sub EndPOItemDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, matching POItemDelete.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Returns the item's detail rows as a DataTable plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POItemDetail(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the item ID identifies the request; no order ID is sent.
            Dim results() As Object = Me.Invoke("POItemDetail", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName})
            ' The table is the return value, so the message moves to index 1.
            strMessage = CType(results(1), String)
            ' This is Nothing when the response carries no table.
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the detail lookup without blocking.
        ''' </summary>
        Public Function BeginPOItemDetail(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemDetail", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the detail lookup; the layout is the same as in POItemDetail.
        ''' </summary>
        Public Function EndPOItemDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the message, index 0 for the table.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same request and response shape as POItemDetail but calls a different operation,
        ''' returning a table of rows for the item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemTransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POItemTransactions(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string here must match this method's own name so the base class
            ' picks up its SOAPAction.
            Dim results() As Object = Me.Invoke("POItemTransactions", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName})
            ' The table occupies index 0, so the message is at index 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async start of the transactions lookup.
        ''' </summary>
        Public Function BeginPOItemTransactions(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemTransactions", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the transactions lookup and returns its table.
        ''' </summary>
        Public Function EndPOItemTransactions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same positions as the synchronous form.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' bolPOComplete is in and out: its current value is sent, then replaced by the service's
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POItemComplete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByRef bolPOComplete As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The flag is sent in third place, between the item ID and the message.
            Dim results() As Object = Me.Invoke("POItemComplete", New Object() {strAccessCode, intPOItemID, bolPOComplete, strMessage, strModuleName, strPageName, strUserName})
            ' The first ByRef parameter takes index 0; a null entry becomes False.
            bolPOComplete = CType(results(0), Boolean)
            ' The message is the second ByRef parameter, so it is at index 1.
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' The flag and message are plain inputs here; their results come from EndPOItemComplete.
        ''' </summary>
        Public Function BeginPOItemComplete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal bolPOComplete As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemComplete", New Object() {strAccessCode, intPOItemID, bolPOComplete, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets both the flag and the message from the finished call.
        ''' </summary>
        Public Sub EndPOItemComplete(ByVal asyncResult As System.IAsyncResult, ByRef bolPOComplete As Boolean, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the flag and index 1 is the message, as in POItemComplete.
            bolPOComplete = CType(results(0), Boolean)
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' Takes no ID. Here strUsername comes before strPageName, unlike the other operations, and
        ''' all three methods in this group keep that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The array follows this method's own parameter order, so the user name is third and
            ' the page name last.
            Dim results() As Object = Me.Invoke("RepairTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' The table is the return value at index 0, leaving the message at index 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async start of the list call, with the same user-before-page order.
        ''' </summary>
        Public Function BeginRepairTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RepairTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the list call and returns its table.
        ''' </summary>
        Public Function EndRepairTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same positions as RepairTypeList.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The largest argument list in this client. Two ByRef strings come back, strFlagMessage
        ''' and strMessage, in the order they are declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Fifteen input values precede the two ByRef strings, whose current contents are sent
            ' too, followed by the three context strings.
            Dim results() As Object = Me.Invoke("ReceiveRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName})
            ' The first ByRef parameter takes index 0, so the flag message is read here.
            strFlagMessage = CType(results(0), String)
            ' The second ByRef parameter, the message, is at index 1.
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' Starts the receive without blocking; both out strings come back only through
        ''' EndReceiveRTI.
        ''' </summary>
        Public Function BeginReceiveRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All twenty values must keep the same order as in ReceiveRTI.
            Return Me.BeginInvoke("ReceiveRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginReceiveRTI.
        ''' </summary>
        Public Sub EndReceiveRTI(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positions as the synchronous form: index 0 is the flag message and index 1 is
            ' the message.
            strFlagMessage = CType(results(0), String)
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' Takes a subset of ReceiveRTI's inputs. It keeps the to-location, RTI, SKU, quantity,
        ''' location and device values but drops the shipment, dock, size, carrier, method, freight,
        ''' trailer and driver values. Its two out strings sit at the same indexes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocation(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The two ByRef strings come after the device ID, and their current values are sent
            ' with the request.
            Dim results() As Object = Me.Invoke("ReceiveRTILocation", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 is the flag message, the first ByRef parameter.
            strFlagMessage = CType(results(0), String)
            ' Index 1 is the message.
            strMessage = CType(results(1), String)
        End Sub
        
        ''' <summary>
        ''' The async start of the location receive.
        ''' </summary>
        Public Function BeginReceiveRTILocation(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match ReceiveRTILocation.
            Return Me.BeginInvoke("ReceiveRTILocation", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the location receive; failures from the call are rethrown by EndInvoke here.
        ''' </summary>
        Public Sub EndReceiveRTILocation(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the flag message and index 1 is the message, as in the synchronous form.
            strFlagMessage = CType(results(0), String)
            strMessage = CType(results(1), String)
        End Sub
        
    End Class
    
End Namespace

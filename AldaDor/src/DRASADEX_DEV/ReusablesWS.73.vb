' Calls operations on a remote SOAP web service for purchase orders, their items and files, repair
' types, and receiving of items identified by an RTI value. Each operation has a blocking method,
' and most also have a Begin/End pair. All of them pack the arguments into an object array in
' declared order and pass it, with the operation name, to the inherited Invoke or BeginInvoke.
' They then copy the response array back into ByRef parameters and the return value. A Begin call
' must be paired with its End call on the same IAsyncResult to get those outputs.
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
        ''' The SOAPAction and the request and response namespaces in this attribute must match the
        ''' service's binding. Wrapped literal style sends the parameters as child elements of one
        ''' element named after the operation, so changing this attribute changes the message the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderFileDelete(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The outgoing strMessage value is sent along with the inputs because the service
            ' declares it as an in/out parameter. If the service returns a SOAP fault, Invoke
            ' throws before the next line runs, and the caller's strMessage keeps its old value.
            Dim results() As Object = Me.Invoke("PurchaseOrderFileDelete", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return value, so slot 0 of the response array is the first ByRef
            ' parameter. Here that is the server's message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This takes the same inputs as the blocking call, but strMessage is ByVal because it is
        ''' only sent here. The updated message can only be read back through
        ''' EndPurchaseOrderFileDelete.
        ''' </summary>
        Public Function BeginPurchaseOrderFileDelete(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState go to the inherited async machinery and are not part of the
            ' SOAP body. The returned IAsyncResult is what must be handed to the End method.
            Return Me.BeginInvoke("PurchaseOrderFileDelete", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This takes only the outputs of the operation. The IAsyncResult must come from
        ''' BeginPurchaseOrderFileDelete on this same proxy.
        ''' </summary>
        Public Sub EndPurchaseOrderFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits for the request if it is still running. It throws here, not in
            ' Begin, when the server returns a fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Saves a purchase order item. intPOItemID is ByRef, so the server can send back an item
        ''' ID, and that value overwrites the caller's variable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderItemSave(ByVal strAccessCode As String, ByRef intPOItemID As Long, ByVal intPOID As Integer, ByVal intServiceID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array order must match the parameter order of this method, because Invoke maps
            ' values to the message parameters by position. Inserting or reordering an element
            ' sends values under the wrong element names.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemSave", New Object() {strAccessCode, intPOItemID, intPOID, intServiceID, intSKUID, intQuantity, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' The response array lists the ByRef parameters in declaration order. intPOItemID
            ' comes before strMessage in the signature, so it is slot 0, and the message is slot
            ' 1.
            intPOItemID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both ByRef values of the blocking version become ByVal inputs here. Their updated values
        ''' come back only from EndPurchaseOrderItemSave.
        ''' </summary>
        Public Function BeginPurchaseOrderItemSave(ByVal strAccessCode As String, ByVal intPOItemID As Long, ByVal intPOID As Integer, ByVal intServiceID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderItemSave", New Object() {strAccessCode, intPOItemID, intPOID, intServiceID, intSKUID, intQuantity, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same two outputs as the blocking call, in the same slot order: the item ID
        ''' from slot 0 and the message from slot 1.
        ''' </summary>
        Public Sub EndPurchaseOrderItemSave(ByVal asyncResult As System.IAsyncResult, ByRef intPOItemID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intPOItemID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a purchase order item. Both the item ID and the purchase order ID are sent, and
        ''' the only value returned is the server's message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POItemDelete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal intPOID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage sits between the IDs and the module, page and user names in both the
            ' signature and this array. Its position must stay the same in both places.
            Dim results() As Object = Me.Invoke("POItemDelete", New Object() {strAccessCode, intPOItemID, intPOID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start for POItemDelete sends the same seven values in the same order as
        ''' the blocking call.
        ''' </summary>
        Public Function BeginPOItemDelete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal intPOID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemDelete", New Object() {strAccessCode, intPOItemID, intPOID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is read from slot 0 because the operation has no return value and only one
        ''' ByRef parameter.
        ''' </summary>
        Public Sub EndPOItemDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable of item details. For a Function, the return value takes slot 0 of
        ''' the response array, which pushes the ByRef message to slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POItemDetail(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("POItemDetail", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is assigned before the return. If the response's slot 0 cannot be
            ' converted to a DataTable, the caller has still received the message.
            strMessage = CType(results(1),String)
            ' CType to DataTable unwraps the deserialized return value. If the server sends an
            ' empty result, this may return Nothing, so callers should test it before reading
            ' rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request body matches the blocking POItemDetail. The table and message are only
        ''' available after EndPOItemDetail.
        ''' </summary>
        Public Function BeginPOItemDetail(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemDetail", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This uses the same slot layout as the blocking call: the DataTable comes from slot 0 and
        ''' the message from slot 1.
        ''' </summary>
        Public Function EndPOItemDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the transactions for one purchase order item as a DataTable. It uses the same
        ''' request shape and slot layout as POItemDetail, differing only in the operation name and
        ''' SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemTransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POItemTransactions(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("POItemTransactions", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message because the returned DataTable occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start of POItemTransactions sends the item ID and the same caller
        ''' context strings.
        ''' </summary>
        Public Function BeginPOItemTransactions(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemTransactions", New Object() {strAccessCode, intPOItemID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs are read back here: the table from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndPOItemTransactions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Marks a purchase order item complete. The server reports back through the ByRef
        ''' bolPOComplete flag, and the caller's value of that flag is also sent in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POItemComplete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByRef bolPOComplete As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("POItemComplete", New Object() {strAccessCode, intPOItemID, bolPOComplete, strMessage, strModuleName, strPageName, strUserName})
            ' bolPOComplete is declared before strMessage, so it is slot 0 and the message is slot
            ' 1.
            bolPOComplete = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' bolPOComplete is ByVal here, so it is only sent. The server's answer for the flag comes
        ''' back through EndPOItemComplete.
        ''' </summary>
        Public Function BeginPOItemComplete(ByVal strAccessCode As String, ByVal intPOItemID As Integer, ByVal bolPOComplete As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemComplete", New Object() {strAccessCode, intPOItemID, bolPOComplete, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the flag from slot 0 and the message from slot 1, matching the blocking
        ''' POItemComplete.
        ''' </summary>
        Public Sub EndPOItemComplete(ByVal asyncResult As System.IAsyncResult, ByRef bolPOComplete As Boolean, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bolPOComplete = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Lists repair types as a DataTable. Here the user name comes before the page name, unlike
        ''' the other operations in this class, and the array below follows that same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Only the access code, message and caller context strings are sent, because this list
            ' takes no filter values.
            Dim results() As Object = Me.Invoke("RepairTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' The return value occupies slot 0, so the message is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start sends the five values in the same order as the blocking
        ''' RepairTypeList, with the user name before the page name.
        ''' </summary>
        Public Function BeginRepairTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RepairTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the repair type table from slot 0 and sets the message from slot 1.
        ''' </summary>
        Public Function EndRepairTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Receives a quantity of one SKU against an RTI string for a shipment. It takes shipment,
        ''' dock door, size, carrier, method, freight term, trailer and driver values. It has two
        ''' ByRef outputs, a flag message and a general message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array has twenty values, and each must stay in signature order. The two outgoing
            ' messages sit between the device ID and the module name.
            Dim results() As Object = Me.Invoke("ReceiveRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName})
            ' strFlagMessage is declared before strMessage, so it is slot 0 and strMessage is slot
            ' 1. The same layout holds for every ReceiveRTI variant below.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The two message parameters are only sent here. Both updated messages are returned by
        ''' EndReceiveRTI.
        ''' </summary>
        Public Function BeginReceiveRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTI", New Object() {strAccessCode, lngShipmentID, lngToLocationID, lngDockDoorID, lngSizeID, lngCarrierID, lngShipmentMethodID, lngFreightTermID, strTrailer, strDriver, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the flag message from slot 0 and the general message from slot 1.
        ''' </summary>
        Public Sub EndReceiveRTI(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' A shorter receive that takes a target location ID instead of the shipment, dock, carrier
        ''' and freight details. It has the same two message outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocation(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Twelve values are sent, with the same RTI, SKU, quantity, location and device order
            ' as ReceiveRTI.
            Dim results() As Object = Me.Invoke("ReceiveRTILocation", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName})
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start of ReceiveRTILocation sends the same twelve values.
        ''' </summary>
        Public Function BeginReceiveRTILocation(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTILocation", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The flag message is in slot 0 and the general message is in slot 1.
        ''' </summary>
        Public Sub EndReceiveRTILocation(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Works like ReceiveRTILocation with one extra value, strTransDate, added at the end. The
        ''' date is passed as a string, so the server decides how it is parsed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocationScanner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocationScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String)
            ' strTransDate is last in both the signature and this array. It must stay after the
            ' user name.
            Dim results() As Object = Me.Invoke("ReceiveRTILocationScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate})
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start sends the same thirteen values, with the transaction date last.
        ''' </summary>
        Public Function BeginReceiveRTILocationScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTILocationScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the flag message from slot 0 and the general message from slot 1.
        ''' </summary>
        Public Sub EndReceiveRTILocationScanner(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Extends the scanner receive with the trailer, dock door ID and carrier ID, appended
        ''' after the transaction date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocationWithDockScanner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocationWithDockScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long)
            ' Sixteen values are sent. The three dock values follow strTransDate in the same order
            ' as the signature.
            Dim results() As Object = Me.Invoke("ReceiveRTILocationWithDockScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID})
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start sends the same sixteen values, including the dock values.
        ''' </summary>
        Public Function BeginReceiveRTILocationWithDockScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTILocationWithDockScanner", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The two outputs use the same slot layout as the other receive operations.
        ''' </summary>
        Public Sub EndReceiveRTILocationWithDockScanner(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Its signature matches ReceiveRTILocationWithDockScanner exactly. Only the operation name
        ''' and SOAPAction differ, so the server tells the two calls apart by those alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTILocationWithDockScannerComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTILocationWithDockScannerComplete(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long)
            ' This array must name ReceiveRTILocationWithDockScannerComplete. Reusing the
            ' sibling's operation name would silently call the other server operation with
            ' identical arguments.
            Dim results() As Object = Me.Invoke("ReceiveRTILocationWithDockScannerComplete", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID})
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start sends the same sixteen values as the blocking call.
        ''' </summary>
        Public Function BeginReceiveRTILocationWithDockScannerComplete(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFlagMessage As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveRTILocationWithDockScannerComplete", New Object() {strAccessCode, lngToLocationID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName, strTransDate, strTrailer, lngDockDoorID, lngCarrierID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The flag message is read from slot 0 and the general message from slot 1.
        ''' </summary>
        Public Sub EndReceiveRTILocationWithDockScannerComplete(ByVal asyncResult As System.IAsyncResult, ByRef strFlagMessage As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Receives an RTI quantity against a trailer ID instead of a location ID. The rest of the
        ''' parameter layout and the two message outputs match ReceiveRTILocation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveRTITrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReceiveRTITrailer(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngTrailerID takes the second position, where ReceiveRTILocation sends
            ' lngToLocationID. The remaining values keep the same order.
            Dim results() As Object = Me.Invoke("ReceiveRTITrailer", New Object() {strAccessCode, lngTrailerID, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strFlagMessage, strMessage, strModuleName, strPageName, strUserName})
            ' Since this is a Sub, the flag message is slot 0 and the general message is slot 1.
            ' If Invoke throws a fault, neither ByRef parameter is changed.
            strFlagMessage = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
    End Class
    
End Namespace

' Wraps a set of order, SKU, ticket and location-group SOAP operations so callers can invoke them
' as ordinary methods on a SoapHttpClientProtocol. Each operation appears as a trio: a synchronous
' method marked with SoapDocumentMethodAttribute that calls Invoke, a Begin method that starts the
' same call through BeginInvoke and returns an IAsyncResult, and an End method that takes that
' IAsyncResult, calls EndInvoke and unpacks the reply. Invoke and EndInvoke both return an object
' array. For functions, slot 0 holds the return value and the ByRef parameters follow in
' declaration order; for Subs, the ByRef parameters start at slot 0. The Begin and End methods
' carry no attributes of their own and rely on the synchronous method's metadata, found through
' the name string, so that string and the synchronous method's name must stay identical.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersPreviewAndConfirm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersPreviewAndConfirm(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intTotalQuantity As Integer, ByVal intFrequency As Integer, ByVal intNumberOfTrucks As Integer, ByVal intQuantityPerTruck As Integer, ByVal strNotes As String, ByVal bolIsConfirm As Boolean, ByVal intLocationID As Integer, ByVal strTriggerNumbers As String, ByVal strDeliveryDates As String, ByVal strQuantities As String, ByVal UserDateFormat As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The string passed to Invoke must equal this method's .NET name, because the base
            ' class uses it to find the attribute and parameter list that drive serialization. The
            ' array must list the arguments in the same order as the signature. strMessage is
            ' ByRef, yet its current value is still sent in the request, because wrapped literal
            ' in/out parameters travel both ways. A SOAP fault surfaces as a SoapException thrown
            ' from this call, which leaves strMessage unchanged.
            Dim results() As Object = Me.Invoke("OrdersPreviewAndConfirm", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intTotalQuantity, intFrequency, intNumberOfTrucks, intQuantityPerTruck, strNotes, bolIsConfirm, intLocationID, strTriggerNumbers, strDeliveryDates, strQuantities, UserDateFormat, strMessage, strModuleName, strUsername})
            ' The reply array is {DataTable, message}: the return value takes slot 0 and the only
            ' ByRef parameter follows at slot 1. If the reply lacks the element, CType of Nothing
            ' leaves strMessage as Nothing.
            strMessage = CType(results(1),String)
            ' A reply without a table element yields Nothing rather than an empty DataTable, so
            ' callers must check the result before reading Rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersPreviewAndConfirm(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intTotalQuantity As Integer, ByVal intFrequency As Integer, ByVal intNumberOfTrucks As Integer, ByVal intQuantityPerTruck As Integer, ByVal strNotes As String, ByVal bolIsConfirm As Boolean, ByVal intLocationID As Integer, ByVal strTriggerNumbers As String, ByVal strDeliveryDates As String, ByVal strQuantities As String, ByVal UserDateFormat As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as the synchronous call. strMessage is ByVal here
            ' because output can come back only through EndOrdersPreviewAndConfirm. The callback,
            ' if given, runs when the reply arrives, and asyncState comes back unchanged as the
            ' IAsyncResult's AsyncState.
            Return Me.BeginInvoke("OrdersPreviewAndConfirm", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intTotalQuantity, intFrequency, intNumberOfTrucks, intQuantityPerTruck, strNotes, bolIsConfirm, intLocationID, strTriggerNumbers, strDeliveryDates, strQuantities, UserDateFormat, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersPreviewAndConfirm(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the call started by BeginOrdersPreviewAndConfirm completes
            ' and rethrows any fault it raised. asyncResult must be the object that the Begin
            ' method returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot layout as the synchronous method: table at 0, message at 1.
            strMessage = CType(results(1),String)
            ' As in the synchronous path, a missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersRemoveAssignment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersRemoveAssignment(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' A Sub has no return value, so the reply array holds only the ByRef parameters,
            ' starting at slot 0. The order detail id and the other inputs go out in signature
            ' order.
            Dim results() As Object = Me.Invoke("OrdersRemoveAssignment", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the sole output, so it sits at slot 0. Copying it back here is what
            ' makes the caller's ByRef argument show the server's reply.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginOrdersRemoveAssignment(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Output is collected only through EndOrdersRemoveAssignment; the strMessage passed
            ' here is just the outgoing value.
            Return Me.BeginInvoke("OrdersRemoveAssignment", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrdersRemoveAssignment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the pending call and returns the same array shape as the synchronous
            ' Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index is 0, not 1, because this operation has no return value ahead of the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersSave(ByVal strAccessCode As String, ByRef intOrderID As Integer, ByVal strSKUS As String, ByVal strQtyS As String, ByVal strShipByDate As String, ByVal strOverrideReason As String, ByVal intShipByLocationID As Integer, ByVal strUserName As String, ByVal lngOnBehalfOfLocationID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' intOrderID is ByRef and goes out with its current value, and the reply can send a
            ' different id back. For example, passing 0 and receiving {True, 1234, "..."} leaves
            ' intOrderID at 1234. lngOnBehalfOfLocationID is a Long and is serialized as a 64-bit
            ' integer.
            Dim results() As Object = Me.Invoke("OrdersSave", New Object() {strAccessCode, intOrderID, strSKUS, strQtyS, strShipByDate, strOverrideReason, intShipByLocationID, strUserName, lngOnBehalfOfLocationID, strNotes, strMessage, strModuleName, strPageName})
            ' Slot 1 is the first ByRef parameter because slot 0 holds the Boolean result. If the
            ' indexes were swapped, VB conversion would turn the Boolean into -1 or 0 instead of
            ' failing, so a wrong order id would pass unnoticed.
            intOrderID = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it follows the order id at slot 2.
            strMessage = CType(results(2),String)
            ' CType of a missing result gives False, which callers cannot tell apart from a False
            ' returned by the server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersSave(ByVal strAccessCode As String, ByVal intOrderID As Integer, ByVal strSKUS As String, ByVal strQtyS As String, ByVal strShipByDate As String, ByVal strOverrideReason As String, ByVal intShipByLocationID As Integer, ByVal strUserName As String, ByVal lngOnBehalfOfLocationID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intOrderID and strMessage are ByVal here; their returned values arrive only through
            ' EndOrdersSave.
            Return Me.BeginInvoke("OrdersSave", New Object() {strAccessCode, intOrderID, strSKUS, strQtyS, strShipByDate, strOverrideReason, intShipByLocationID, strUserName, lngOnBehalfOfLocationID, strNotes, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersSave(ByVal asyncResult As System.IAsyncResult, ByRef intOrderID As Integer, ByRef strMessage As String) As Boolean
            ' Blocks until the reply for this IAsyncResult arrives and rethrows any server fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as OrdersSave: Boolean at 0, order id at 1, message at 2.
            intOrderID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderSummary(ByVal strAccessCode As String, ByVal intOrderID As Integer, ByVal intOrderStatus As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both ids and the status go out as plain Integers. Apart from the table, only
            ' strMessage comes back.
            Dim results() As Object = Me.Invoke("OrderSummary", New Object() {strAccessCode, intOrderID, intOrderStatus, strMessage, strModuleName, strUserName})
            ' The message sits at slot 1, after the table at slot 0.
            strMessage = CType(results(1),String)
            ' A reply without a table element returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderSummary(ByVal strAccessCode As String, ByVal intOrderID As Integer, ByVal intOrderStatus As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage travels as input only; read the server's message from EndOrderSummary.
            Return Me.BeginInvoke("OrderSummary", New Object() {strAccessCode, intOrderID, intOrderStatus, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderSummary(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the OrderSummary reply arrives and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 mirrors the synchronous OrderSummary layout.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersUnComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersUnComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Has the same shape as OrdersRemoveAssignment: a Sub with one ByRef message, so the
            ' reply array has a single element.
            Dim results() As Object = Me.Invoke("OrdersUnComplete", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is strMessage because no return value precedes it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginOrdersUnComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned message is obtainable only through EndOrdersUnComplete.
            Return Me.BeginInvoke("OrdersUnComplete", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndOrdersUnComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the call finishes and rethrows any server fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The only output is at slot 0, as in the synchronous method.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OverrideReason_Lookup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OverrideReason_Lookup(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The lookup sends nothing beyond the access code, the message and the module, page
            ' and user strings. strMessage is both sent and returned.
            Dim results() As Object = Me.Invoke("OverrideReason_Lookup", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The lookup table takes slot 0, so the message comes back at slot 1.
            strMessage = CType(results(1),String)
            ' Returns Nothing if the reply has no table element.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOverrideReason_Lookup(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is input only here; EndOverrideReason_Lookup returns the server's
            ' message.
            Return Me.BeginInvoke("OverrideReason_Lookup", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOverrideReason_Lookup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the lookup started by BeginOverrideReason_Lookup.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot indexes match the synchronous lookup: table 0, message 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandValidation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDemandValidation(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal SkuID As Integer, ByVal strShipDate As String, ByRef intDemandQuantity As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intDemandQuantity and strMessage are sent with their current values and returned in
            ' that order. locationid and SkuID are Integers here, while SKUTruckQuantity takes
            ' Long ids, so a caller holding a Long above Integer.MaxValue gets an overflow when
            ' narrowing it for this call.
            Dim results() As Object = Me.Invoke("SKUDemandValidation", New Object() {strAccessCode, locationid, SkuID, strShipDate, intDemandQuantity, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef parameter, intDemandQuantity, is at slot 0. A
            ' reply missing it converts to 0.
            intDemandQuantity = CType(results(0),Integer)
            ' strMessage follows the quantity at slot 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKUDemandValidation(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal SkuID As Integer, ByVal strShipDate As String, ByVal intDemandQuantity As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intDemandQuantity and strMessage go out as inputs only; EndSKUDemandValidation
            ' supplies their returned values.
            Return Me.BeginInvoke("SKUDemandValidation", New Object() {strAccessCode, locationid, SkuID, strShipDate, intDemandQuantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUDemandValidation(ByVal asyncResult As System.IAsyncResult, ByRef intDemandQuantity As Integer, ByRef strMessage As String)
            ' Blocks until the validation reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same order as the synchronous call: quantity at 0, message at 1.
            intDemandQuantity = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUTruckQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUTruckQuantity(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' bolVirtual is serialized as an XML boolean, and the two Long ids as 64-bit integers.
            Dim results() As Object = Me.Invoke("SKUTruckQuantity", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName})
            ' The table occupies slot 0, so the message is at slot 1.
            strMessage = CType(results(1),String)
            ' A reply without a table element returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUTruckQuantity(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is input only; EndSKUTruckQuantity returns the server's message.
            Return Me.BeginInvoke("SKUTruckQuantity", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUTruckQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the call started by BeginSKUTruckQuantity.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as the synchronous method: table 0, message 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SplitOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SplitOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intQuantity As Integer, ByVal intLocationID As Integer, ByVal strShipByDate As String, ByVal strUserName As String, ByRef intNewDetailID As Integer, ByRef boolAltPackUsed As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' intNewDetailID, boolAltPackUsed and strMessage are sent with their current values.
            ' Because this is a Sub, they come back at slots 0, 1 and 2.
            Dim results() As Object = Me.Invoke("SplitOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intQuantity, intLocationID, strShipByDate, strUserName, intNewDetailID, boolAltPackUsed, strMessage, strModuleName, strPageName})
            ' For example, a reply {57, True, "ok"} sets intNewDetailID to 57, boolAltPackUsed to
            ' True and strMessage to "ok".
            intNewDetailID = CType(results(0),Integer)
            ' If the reply omits this element, CType of Nothing gives False.
            boolAltPackUsed = CType(results(1),Boolean)
            ' The message is the third ByRef parameter, hence slot 2.
            strMessage = CType(results(2),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSplitOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intQuantity As Integer, ByVal intLocationID As Integer, ByVal strShipByDate As String, ByVal strUserName As String, ByVal intNewDetailID As Integer, ByVal boolAltPackUsed As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three output parameters are ByVal copies here; EndSplitOrder must be called to
            ' receive the new detail id, the flag and the message.
            Return Me.BeginInvoke("SplitOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intQuantity, intLocationID, strShipByDate, strUserName, intNewDetailID, boolAltPackUsed, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSplitOrder(ByVal asyncResult As System.IAsyncResult, ByRef intNewDetailID As Integer, ByRef boolAltPackUsed As Boolean, ByRef strMessage As String)
            ' Blocks until the split completes and rethrows any server fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot order as SplitOrder: detail id 0, flag 1, message 2.
            intNewDetailID = CType(results(0),Integer)
            boolAltPackUsed = CType(results(1),Boolean)
            strMessage = CType(results(2),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketEmailRules(ByVal strAccessCode As String, ByVal TicketHistoryID As Long, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' TicketHistoryID is a Long, and strTicketType is sent as given. Only strMessage comes
            ' back besides the table.
            Dim results() As Object = Me.Invoke("TicketEmailRules", New Object() {strAccessCode, TicketHistoryID, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' The table takes slot 0, so the message is at slot 1.
            strMessage = CType(results(1),String)
            ' A reply without a table element returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketEmailRules(ByVal strAccessCode As String, ByVal TicketHistoryID As Long, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is input only; EndTicketEmailRules returns the server's message.
            Return Me.BeginInvoke("TicketEmailRules", New Object() {strAccessCode, TicketHistoryID, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketEmailRules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply to BeginTicketEmailRules.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 mirrors the synchronous layout.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationGroupLocations(ByVal strAccessCode As String, ByVal lngLocationGroupID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The start and end record, the filter, the sort column and the sort direction pass
            ' through unchanged. intTotalRecCount is ByRef, so the reply can carry a count
            ' separate from the returned table.
            Dim results() As Object = Me.Invoke("LocationGroupLocations", New Object() {strAccessCode, lngLocationGroupID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is the first ByRef parameter, after the table at slot 0. For
            ' example, a reply {table, 250, ""} sets it to 250 regardless of how many rows the
            ' table holds.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it is at slot 2.
            strMessage = CType(results(2),String)
            ' A reply without a table element returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationGroupLocations(ByVal strAccessCode As String, ByVal lngLocationGroupID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here; their returned values come only from
            ' EndLocationGroupLocations.
            Return Me.BeginInvoke("LocationGroupLocations", New Object() {strAccessCode, lngLocationGroupID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationGroupLocations(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the paged query completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as the synchronous method: table 0, count 1, message 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupLocationsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupLocationsSave(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' A Sub with one ByRef message. The group id and location id are Integers here, unlike
            ' the Long group id that LocationGroupLocations takes.
            Dim results() As Object = Me.Invoke("LocationGroupLocationsSave", New Object() {strAccessCode, intLocationGroupID, intLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at slot 0 because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationGroupLocationsSave(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is input only; EndLocationGroupLocationsSave returns the server's
            ' message.
            Return Me.BeginInvoke("LocationGroupLocationsSave", New Object() {strAccessCode, intLocationGroupID, intLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationGroupLocationsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the save started by BeginLocationGroupLocationsSave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single output is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGroupLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationGroupLocationDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationGroupLocationID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The parameter order differs from LocationGroupLocationsSave: strUsername comes
            ' before strMessage here, and the array must mirror this signature exactly.
            Dim results() As Object = Me.Invoke("LocationGroupLocationDelete", New Object() {strAccessCode, intLocationGroupID, intLocationGroupLocationID, strUsername, strMessage, strModuleName, strPageName})
            ' strMessage is still at slot 0, because it is the only ByRef parameter, whatever its
            ' position in the signature.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationGroupLocationDelete(ByVal strAccessCode As String, ByVal intLocationGroupID As Integer, ByVal intLocationGroupLocationID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as the synchronous delete, with strMessage sent as
            ' input only.
            Return Me.BeginInvoke("LocationGroupLocationDelete", New Object() {strAccessCode, intLocationGroupID, intLocationGroupLocationID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationGroupLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the delete completes and rethrows any server fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned message is read from slot 0, as in the synchronous method.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

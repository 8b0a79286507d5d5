' Proxies a set of order, shipment, SKU and ticket operations on a SOAP web service. Each call
' packs its arguments into an Object array that SoapHttpClientProtocol serializes as a
' document/literal wrapped request. Most operations come as a blocking method plus a Begin/End
' pair: Begin starts the request and returns an IAsyncResult, and End must later be given that
' same result to collect the reply. The reply is an Object array holding the return value first,
' when there is one, then each ByRef parameter in declaration order, and the code copies these
' slots back into the caller's variables. No state is kept between calls apart from the settings
' inherited from the base protocol class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the OrderSummary request without blocking. BeginInvoke resolves the operation by
        ''' this name, so the array must list the values in the order that operation declares them.
        ''' strMessage is passed by value here because only its outgoing value is sent; the reply's
        ''' value is read by EndOrderSummary. callback runs when the reply arrives, and asyncState
        ''' is handed back unchanged through the IAsyncResult.
        ''' </summary>
        Public Function BeginOrderSummary(ByVal strAccessCode As String, ByVal intOrderID As Integer, ByVal intOrderStatus As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderSummary", New Object() {strAccessCode, intOrderID, intOrderStatus, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by BeginOrderSummary and must be given the IAsyncResult that call
        ''' returned. It blocks until the reply arrives if it has not yet. A server fault or
        ''' transport error raised during the call is thrown from EndInvoke rather than from the
        ''' Begin method.
        ''' </summary>
        Public Function EndOrderSummary(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply puts the return value first, so the echoed message comes from slot 1 and
            ' the DataTable from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute fixes the SOAP action, the wrapper element namespaces and the literal,
        ''' wrapped encoding. BeginOrdersUnComplete names this method when it calls BeginInvoke, so
        ''' this attribute also governs the asynchronous call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersUnComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub OrdersUnComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so its current value is serialized into the request as well as
            ' read back from the reply. The array must follow the declared parameter order
            ' exactly, because values are mapped to parameters by position.
            Dim results() As Object = Me.Invoke("OrdersUnComplete", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub with no return value, so the only output, strMessage, sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Carries the same six values as OrdersUnComplete. strMessage is taken by value because
        ''' only its outgoing value is needed to start the request.
        ''' </summary>
        Public Function BeginOrdersUnComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersUnComplete", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a request from BeginOrdersUnComplete and waits for the reply if needed. Any failure
        ''' of the call is rethrown before strMessage is assigned, so on error the caller's variable
        ''' keeps its prior value.
        ''' </summary>
        Public Sub EndOrdersUnComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OverrideReason_Lookup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OverrideReason_Lookup(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message goes out between the access code and the module name, matching the
            ' declared order of OverrideReason_Lookup.
            Dim results() As Object = Me.Invoke("OverrideReason_Lookup", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' For a Function, results(0) is the return value. Here results(0) is the DataTable and
            ' results(1) is the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same five values as the blocking lookup. The returned IAsyncResult must be
        ''' kept and passed to EndOverrideReason_Lookup.
        ''' </summary>
        Public Function BeginOverrideReason_Lookup(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OverrideReason_Lookup", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If slot 0 holds some other type, CType to DataTable throws an InvalidCastException. If
        ''' the slot is Nothing, it yields Nothing.
        ''' </summary>
        Public Function EndOverrideReason_Lookup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandValidation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SKUDemandValidation(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal SkuID As Integer, ByVal strShipDate As String, ByRef intDemandQuantity As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intDemandQuantity and strMessage are both ByRef, so their current values go out with
            ' the request and their replies come back in the result array.
            Dim results() As Object = Me.Invoke("SKUDemandValidation", New Object() {strAccessCode, locationid, SkuID, strShipDate, intDemandQuantity, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, ByRef outputs fill the reply from slot 0 in declaration order:
            ' slot 0 is the quantity and slot 1 the message. Swapping these two parameters in the
            ' signature would swap the indexes.
            intDemandQuantity = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intDemandQuantity and strMessage are taken by value here. Their updated values are only
        ''' available from EndSKUDemandValidation.
        ''' </summary>
        Public Function BeginSKUDemandValidation(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal SkuID As Integer, ByVal strShipDate As String, ByVal intDemandQuantity As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUDemandValidation", New Object() {strAccessCode, locationid, SkuID, strShipDate, intDemandQuantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs are assigned only after EndInvoke returns, so a failed call leaves both
        ''' caller variables as they were. If the quantity slot held Nothing, CType would give 0.
        ''' </summary>
        Public Sub EndSKUDemandValidation(ByVal asyncResult As System.IAsyncResult, ByRef intDemandQuantity As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intDemandQuantity = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUTruckQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUTruckQuantity(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID and lngSKUID are Long here, unlike the Integer IDs of the order and
            ' shipment calls, and are sent as Long values alongside the bolVirtual flag.
            Dim results() As Object = Me.Invoke("SKUTruckQuantity", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes bolVirtual and the Long IDs in the same positions as SKUTruckQuantity, since
        ''' BeginInvoke serializes them against that method's parameter list.
        ''' </summary>
        Public Function BeginSKUTruckQuantity(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal bolVirtual As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUTruckQuantity", New Object() {strAccessCode, lngLocationID, lngSKUID, bolVirtual, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Handles the reply the same way as SKUTruckQuantity: the message comes from slot 1 and
        ''' the table from slot 0.
        ''' </summary>
        Public Function EndSKUTruckQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SplitOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SplitOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intQuantity As Integer, ByVal intLocationID As Integer, ByVal strShipByDate As String, ByVal strUserName As String, ByRef intNewDetailID As Integer, ByRef boolAltPackUsed As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The three ByRef parameters sit after strUserName in the twelve-value request. Their
            ' current values are sent even though the reply replaces them.
            Dim results() As Object = Me.Invoke("SplitOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intQuantity, intLocationID, strShipByDate, strUserName, intNewDetailID, boolAltPackUsed, strMessage, strModuleName, strPageName})
            ' The reply holds only the three outputs, in declaration order. For example, a reply
            ' of {512, True, Nothing} sets intNewDetailID to 512, boolAltPackUsed to True and
            ' strMessage to Nothing.
            intNewDetailID = CType(results(0),Integer)
            boolAltPackUsed = CType(results(1),Boolean)
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' The twelve values must keep SplitOrder's order, including intNewDetailID and
        ''' boolAltPackUsed, which are passed by value here only to fill their request slots.
        ''' </summary>
        Public Function BeginSplitOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intQuantity As Integer, ByVal intLocationID As Integer, ByVal strShipByDate As String, ByVal strUserName As String, ByVal intNewDetailID As Integer, ByVal boolAltPackUsed As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SplitOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intQuantity, intLocationID, strShipByDate, strUserName, intNewDetailID, boolAltPackUsed, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns the three outputs one after another in slot order. If a later cast throws, the
        ''' outputs assigned before it keep their new values.
        ''' </summary>
        Public Sub EndSplitOrder(ByVal asyncResult As System.IAsyncResult, ByRef intNewDetailID As Integer, ByRef boolAltPackUsed As Boolean, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intNewDetailID = CType(results(0),Integer)
            boolAltPackUsed = CType(results(1),Boolean)
            strMessage = CType(results(2),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TicketEmailRules(ByVal strAccessCode As String, ByVal TicketHistoryID As Long, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' TicketHistoryID is a Long and goes second, ahead of the ticket type string.
            Dim results() As Object = Me.Invoke("TicketEmailRules", New Object() {strAccessCode, TicketHistoryID, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begins the same seven-value request as TicketEmailRules. The table and the message come
        ''' back through EndTicketEmailRules.
        ''' </summary>
        Public Function BeginTicketEmailRules(ByVal strAccessCode As String, ByVal TicketHistoryID As Long, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRules", New Object() {strAccessCode, TicketHistoryID, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if it has not yet, then returns the table from slot 0
        ''' after copying the message from slot 1.
        ''' </summary>
        Public Function EndTicketEmailRules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRulesByTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TicketEmailRulesByTicketID(ByVal strAccessCode As String, ByVal TicketID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Unlike TicketEmailRules, this sends a TicketID alone, without a ticket type, so its
            ' array has six entries instead of seven.
            Dim results() As Object = Me.Invoke("TicketEmailRulesByTicketID", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the lookup by ticket ID. strMessage is passed by value only to fill its request
        ''' slot.
        ''' </summary>
        Public Function BeginTicketEmailRulesByTicketID(ByVal strAccessCode As String, ByVal TicketID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketEmailRulesByTicketID", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As in the other table-returning calls, the message comes from slot 1 and the table from
        ''' slot 0.
        ''' </summary>
        Public Function EndTicketEmailRulesByTicketID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveCustomerTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub TicketSaveCustomerTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngRMAReasonID As Long, ByVal lngRMACauseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngTicketHistoryID is ByRef and travels in the request's second slot, so its
            ' incoming value is sent and the reply's value replaces it. The fourteen values must
            ' match the declared order.
            Dim results() As Object = Me.Invoke("TicketSaveCustomerTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, lngRMAReasonID, lngRMACauseID, strMessage, strModuleName, strPageName, strUserName})
            ' Although lngTicketHistoryID is the second request value, it is the first ByRef
            ' output. It therefore comes from slot 0, and the message from slot 1.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Takes lngTicketHistoryID by value. The value the server returns for it is read by
        ''' EndTicketSaveCustomerTicket.
        ''' </summary>
        Public Function BeginTicketSaveCustomerTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngRMAReasonID As Long, ByVal lngRMACauseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveCustomerTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, lngRMAReasonID, lngRMACauseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A failed call throws from EndInvoke and leaves both variables untouched. If the history
        ''' ID slot holds Nothing, CType gives 0.
        ''' </summary>
        Public Sub EndTicketSaveCustomerTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub UpdateOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strShipDate As String, ByVal intShipmentSKUID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strMessage is the only ByRef parameter and sits eighth, after strUserName, in the
            ' ten-value request.
            Dim results() As Object = Me.Invoke("UpdateOrder", New Object() {strAccessCode, intOrderDetailID, intSKUID, intQuantity, strShipDate, intShipmentSKUID, strUserName, strMessage, strModuleName, strPageName})
            ' With no return value and one ByRef parameter, slot 0 is the only slot read from the
            ' reply.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the ten UpdateOrder values in the same order. strShipDate is passed through as a
        ''' string, with no date parsing here.
        ''' </summary>
        Public Function BeginUpdateOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strShipDate As String, ByVal intShipmentSKUID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateOrder", New Object() {strAccessCode, intOrderDetailID, intSKUID, intQuantity, strShipDate, intShipmentSKUID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and completes a BeginUpdateOrder call, then copies the server's message into
        ''' strMessage.
        ''' </summary>
        Public Sub EndUpdateOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentCheckInInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ShipmentCheckInInventory(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intFlagTypeID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' intFlagTypeID is sent between the SKU and the quantity. ShipmentShipQuantity places
            ' its flag after the quantity, so the two argument arrays are not interchangeable.
            Dim results() As Object = Me.Invoke("ShipmentCheckInInventory", New Object() {strAccessCode, intShipmentID, intSKUID, intFlagTypeID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Uses the same nine-value order as ShipmentCheckInInventory.
        ''' </summary>
        Public Function BeginShipmentCheckInInventory(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intFlagTypeID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentCheckInInventory", New Object() {strAccessCode, intShipmentID, intSKUID, intFlagTypeID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the check-in call; only the message comes back.
        ''' </summary>
        Public Sub EndShipmentCheckInInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAddSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ShipmentAddSKU(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' ShipmentAddSKU and ShipmentEditQuantity send identical eight-value requests and
            ' differ only in the operation name, which selects the SOAP action.
            Dim results() As Object = Me.Invoke("ShipmentAddSKU", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ShipmentAddSKU asynchronously with the same eight values.
        ''' </summary>
        Public Function BeginShipmentAddSKU(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentAddSKU", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is the only output and is read from slot 0.
        ''' </summary>
        Public Sub EndShipmentAddSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentEditQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ShipmentEditQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The operation name passed to Invoke must equal this method's name, so that the base
            ' class uses this method's attribute and parameter layout.
            Dim results() As Object = Me.Invoke("ShipmentEditQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the quantity edit. Keep the IAsyncResult for EndShipmentEditQuantity.
        ''' </summary>
        Public Function BeginShipmentEditQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentEditQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndShipmentEditQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentShipQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ShipmentShipQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intFlagTypeId As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Here the flag type follows the quantity, unlike the order in
            ' ShipmentCheckInInventory.
            Dim results() As Object = Me.Invoke("ShipmentShipQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, intFlagTypeId, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Keeps ShipmentShipQuantity's order, with intFlagTypeId in the fifth position.
        ''' </summary>
        Public Function BeginShipmentShipQuantity(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intFlagTypeId As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentShipQuantity", New Object() {strAccessCode, intShipmentID, intSKUID, intQuantity, intFlagTypeId, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the ship request; otherwise sets strMessage from slot 0.
        ''' </summary>
        Public Sub EndShipmentShipQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateOrderNotes2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateOrderNotes2(ByVal strAccessCode As String, ByVal OrderID As Integer, ByVal Notes2 As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Notes2 is sent unchanged as a string. strMessage goes fourth and comes back updated.
            Dim results() As Object = Me.Invoke("UpdateOrderNotes2", New Object() {strAccessCode, OrderID, Notes2, strMessage, strModuleName, strPageName, strUserName})
            ' This operation returns a Boolean, so the Boolean is in slot 0 and the message in
            ' slot 1. A Nothing in slot 0 would convert to False under CType.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

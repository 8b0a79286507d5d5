' Defines SOAP client calls for a set of order, shipment, SKU and location operations, each
' offered as a blocking call and as a Begin/End pair built on SoapHttpClientProtocol. A blocking
' call packs its arguments into an Object array and passes it to Invoke. A Begin method passes the
' same array to BeginInvoke, and the matching End method collects the reply through EndInvoke.
' Every operation sends an access code, a module name and a user name, and takes a message string
' back by reference. A reply arrives as an Object array: slot 0 holds the return value when there
' is one, and the ByRef values follow in declaration order, so each End method must read exactly
' the slots its blocking counterpart reads.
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
        ''' Starts the LocationList request without blocking. The IAsyncResult it returns must be
        ''' handed to EndLocationList, which is the only place the table and message can be read.
        ''' strMessage is ByVal here because nothing comes back until the End call, but its current
        ''' value is still serialised into the request.
        ''' </summary>
        Public Function BeginLocationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke resolves the operation by this name string, so the string must stay in
            ' step with the method that carries the SOAP attributes. A mismatch only shows up as a
            ' failure at run time. The array order must match the parameter order of the wrapped
            ' request element.
            Return Me.BeginInvoke("LocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by BeginLocationList. EndInvoke blocks until the
        ''' reply arrives, and it rethrows a SOAP fault or transport error as an exception. In that
        ''' case the assignment below never runs, and strMessage keeps whatever the caller held.
        ''' </summary>
        Public Function EndLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is reserved for the function's return value, so the ByRef message sits in
            ' slot 1. CType of a Nothing slot to String yields Nothing, so callers should not
            ' assume a message is present.
            strMessage = CType(results(1),String)
            ' A Nothing slot converts to a Nothing table, so callers must check it before reading
            ' rows or columns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' With the document/literal wrapped binding, the request body is a single element named
        ''' after the operation, holding the arguments in order. The response wraps the return value
        ''' followed by each ByRef value, which gives the slot layout read below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderDetailSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderDetailSummary(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage travels out with the request as well as coming back, because Invoke
            ' serialises every entry in the array, ByRef ones included. For example, a call with
            ' intOrderDetailID 42 sends five values and gets two back: the table in slot 0 and the
            ' message in slot 1.
            Dim results() As Object = Me.Invoke("OrderDetailSummary", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is taken ByVal because the asynchronous form cannot write back until
        ''' EndOrderDetailSummary runs. The value given here is still sent as part of the request.
        ''' </summary>
        Public Function BeginOrderDetailSummary(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderDetailSummary", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two slots as OrderDetailSummary. Pairing this with a handle from a
        ''' different Begin method would cast a foreign reply and fail or give wrong values.
        ''' </summary>
        Public Function EndOrderDetailSummary(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The order date, delivery date, SKU and quantity are passed as strings. Nothing here
        ''' parses or checks them, so whatever text the caller supplies is sent unchanged. Only the
        ''' location ID is numeric.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderImport(ByVal strAccessCode As String, ByVal strOrderDate As String, ByVal strPONumber As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDeliveryDate As String, ByVal strTriggerNumber As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values are sent in declaration order, with the ByRef strMessage among them.
            ' Reordering this array would mismatch the wrapped element order the binding produces.
            Dim results() As Object = Me.Invoke("OrderImport", New Object() {strAccessCode, strOrderDate, strPONumber, strSKU, strQuantity, strDeliveryDate, strTriggerNumber, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same twelve values as OrderImport, with strMessage ByVal, followed by the
        ''' callback and a state object. Both of those are handed to BeginInvoke untouched and
        ''' surface again through the IAsyncResult.
        ''' </summary>
        Public Function BeginOrderImport(ByVal strAccessCode As String, ByVal strOrderDate As String, ByVal strPONumber As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDeliveryDate As String, ByVal strTriggerNumber As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderImport", New Object() {strAccessCode, strOrderDate, strPONumber, strSKU, strQuantity, strDeliveryDate, strTriggerNumber, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors OrderImport's slot mapping: slot 0 is the table and slot 1 is the message.
        ''' </summary>
        Public Function EndOrderImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A string location value and a Long location ID are passed as separate arguments. Both
        ''' are sent in the order shown, and neither is checked against the other here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ASNImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ASNImport(ByVal strAccessCode As String, ByVal strDate As String, ByVal strShipmentID As String, ByVal strLocationID As String, ByVal strRTI As String, ByVal strQuantity As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eleven values go out. The ByRef strMessage is eighth, yet it comes back in slot 1,
            ' because reply slots count only the return value and ByRef values.
            Dim results() As Object = Me.Invoke("ASNImport", New Object() {strAccessCode, strDate, strShipmentID, strLocationID, strRTI, strQuantity, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState are not part of the SOAP request. They only control
        ''' completion notification and the state handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginASNImport(ByVal strAccessCode As String, ByVal strDate As String, ByVal strShipmentID As String, ByVal strLocationID As String, ByVal strRTI As String, ByVal strQuantity As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ASNImport", New Object() {strAccessCode, strDate, strShipmentID, strLocationID, strRTI, strQuantity, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as ASNImport: the table is in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndASNImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, so its reply carries only the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderRequestSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrderRequestSKU(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("OrderRequestSKU", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' Because there is no return slot, the message moves down to slot 0. The reply array
            ' holds a single element, so reading slot 1, as the Function-style calls do, would
            ' throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The SKU ID is a Long and is serialised as such. strMessage is sent with its current
        ''' value.
        ''' </summary>
        Public Function BeginOrderRequestSKU(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderRequestSKU", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like OrderRequestSKU, this reads the message from slot 0 because the Sub has no return
        ''' value.
        ''' </summary>
        Public Sub EndOrderRequestSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The order detail ID is an Integer here. A Long passed in from elsewhere is narrowed
        ''' implicitly under Option Strict Off, and that narrowing throws OverflowException when the
        ''' value is out of range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersCancelItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersCancelItem(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("OrdersCancelItem", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is in slot 0 because this Sub returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same six values as OrdersCancelItem. The reply can only be read through
        ''' EndOrdersCancelItem.
        ''' </summary>
        Public Function BeginOrdersCancelItem(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersCancelItem", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0 only, matching OrdersCancelItem.
        ''' </summary>
        Public Sub EndOrdersCancelItem(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Two values come back by reference: the location match flag and the message. With no
        ''' return value, they fill the slots in declaration order, so bolLocationMatch is slot 0
        ''' and strMessage is slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strActualShipDate As String, ByVal intShipQuantity As Integer, ByVal strShipBOL As String, ByVal strUsername As String, ByRef bolLocationMatch As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The caller's current bolLocationMatch is serialised into the request too, so its
            ' value before the call is sent along with the ship date, quantity and BOL.
            Dim results() As Object = Me.Invoke("OrdersComplete", New Object() {strAccessCode, intOrderDetailID, strActualShipDate, intShipQuantity, strShipBOL, strUsername, bolLocationMatch, strMessage, strModuleName, strPageName})
            ' A Nothing slot converts to False, which cannot be told apart from an explicit
            ' no-match reply.
            bolLocationMatch = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The ship date goes out as a string and the quantity as an Integer. bolLocationMatch and
        ''' strMessage are taken ByVal here, and their results are collected by EndOrdersComplete.
        ''' </summary>
        Public Function BeginOrdersComplete(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strActualShipDate As String, ByVal intShipQuantity As Integer, ByVal strShipBOL As String, ByVal strUsername As String, ByVal bolLocationMatch As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersComplete", New Object() {strAccessCode, intOrderDetailID, strActualShipDate, intShipQuantity, strShipBOL, strUsername, bolLocationMatch, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must keep the same order as OrdersComplete: the flag from slot 0, then the message from
        ''' slot 1. Swapping them would make the casts fail or silently give wrong values.
        ''' </summary>
        Public Sub EndOrdersComplete(ByVal asyncResult As System.IAsyncResult, ByRef bolLocationMatch As Boolean, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            bolLocationMatch = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Returns the rule check as a Boolean in slot 0, with the message in slot 1. The location
        ''' ID is an Integer here, unlike the Long used by the import and paging calls. A Long such
        ''' as 3000000000 would overflow on the implicit narrowing under Option Strict Off.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersHasMaxQuantityRule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersHasMaxQuantityRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("OrdersHasMaxQuantityRule", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A Nothing slot converts to False, so a missing result reads the same as "no rule".
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The Integer location ID is sent as given. The Boolean result is only available from
        ''' EndOrdersHasMaxQuantityRule.
        ''' </summary>
        Public Function BeginOrdersHasMaxQuantityRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersHasMaxQuantityRule", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same two-slot layout as the blocking call: the Boolean in slot 0 and the message in slot
        ''' 1.
        ''' </summary>
        Public Function EndOrdersHasMaxQuantityRule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the start and end record numbers, search text, date range type and the start and
        ''' end dates as given. It returns one table plus the total record and page counts by
        ''' reference, and both totals are also sent with their current values. A reply holding the
        ''' table, 57, 6 and a message sets intTotalRecCount to 57 and intTotalPageCount to 6.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersHistoryPaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersHistoryPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fourteen values are sent in declaration order. The three ByRef values sit in
            ' positions ten to twelve but come back in slots 1 to 3.
            Dim results() As Object = Me.Invoke("OrdersHistoryPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName})
            ' Slots 1 to 3 follow the declaration order of the three ByRef parameters. A Nothing
            ' slot converts to 0 for the counts.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both counts and the message are taken ByVal here because the asynchronous form cannot
        ''' write back until EndOrdersHistoryPaging runs.
        ''' </summary>
        Public Function BeginOrdersHistoryPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersHistoryPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the four slots in the same order as OrdersHistoryPaging. Any change to the ByRef
        ''' parameter order must be made in both places.
        ''' </summary>
        Public Function EndOrdersHistoryPaging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes one category ID as an Integer and the SKU IDs as a single string. The format of
        ''' that string is not checked before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderSKUSList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderSKUSList(ByVal strAccessCode As String, ByVal strUserName As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Eight values go out. The message comes back in slot 1, after the table.
            Dim results() As Object = Me.Invoke("OrderSKUSList", New Object() {strAccessCode, strUserName, intSKUCategoryID, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same eight values as OrderSKUSList, with strMessage ByVal.
        ''' </summary>
        Public Function BeginOrderSKUSList(ByVal strAccessCode As String, ByVal strUserName As String, ByVal intSKUCategoryID As Integer, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderSKUSList", New Object() {strAccessCode, strUserName, intSKUCategoryID, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table in slot 0, message in slot 1, as in OrderSKUSList.
        ''' </summary>
        Public Function EndOrderSKUSList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same reply layout as OrderSKUSList, but the categories pass as a string rather than a
        ''' single Integer. Switching a caller between the two operations means changing how the
        ''' category argument is built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderSKUSListWithCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderSKUSListWithCategory(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strSKUCategoryIDs As String, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("OrderSKUSListWithCategory", New Object() {strAccessCode, strUserName, strSKUCategoryIDs, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the string category list unchanged. The reply is read through
        ''' EndOrderSKUSListWithCategory.
        ''' </summary>
        Public Function BeginOrderSKUSListWithCategory(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strSKUCategoryIDs As String, ByVal strSKUIDS As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderSKUSListWithCategory", New Object() {strAccessCode, strUserName, strSKUCategoryIDs, strSKUIDS, lngLocationID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table in slot 0, message in slot 1.
        ''' </summary>
        Public Function EndOrderSKUSListWithCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like OrdersHistoryPaging, this returns a table plus total record and page counts. It
        ''' also sends an order number, a user name, a flag for unassigned orders and a preferred
        ''' location ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersListWithPaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersListWithPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal strOrderNumber As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal strUserName As String, ByVal bolAllowViewUnassigned As Boolean, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal preferredlocationid As Integer) As System.Data.DataTable
            ' preferredlocationid comes after the ByRef parameters in the request. Only ByRef
            ' values come back, so it does not shift the reply slots, which still run table,
            ' record count, page count, message.
            Dim results() As Object = Me.Invoke("OrdersListWithPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, strOrderNumber, daterangetype, startdate, enddate, strUserName, bolAllowViewUnassigned, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strPageName, preferredlocationid})
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Eighteen request values plus the callback and state. The two counts and the message are
        ''' taken ByVal, and their results come back only through EndOrdersListWithPaging.
        ''' </summary>
        Public Function BeginOrdersListWithPaging(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSearchText As String, ByVal strOrderNumber As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal strUserName As String, ByVal bolAllowViewUnassigned As Boolean, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal preferredlocationid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersListWithPaging", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, strSearchText, strOrderNumber, daterangetype, startdate, enddate, strUserName, bolAllowViewUnassigned, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strPageName, preferredlocationid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slots 0 to 3 as OrdersListWithPaging and OrdersHistoryPaging.
        ''' </summary>
        Public Function EndOrdersListWithPaging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Thirteen values are sent, covering company, delivery location, purchase order, SKU,
        ''' start date, quantity, notes and location. Only the message comes back, so it occupies
        ''' slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersPreview", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub OrdersPreview(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intQuantity As Integer, ByVal strNotes As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("OrdersPreview", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intQuantity, strNotes, intLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' There is no return value, so the message is the first and only reply slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is ByVal here and is still sent with the request. The result is read through
        ''' EndOrdersPreview.
        ''' </summary>
        Public Function BeginOrdersPreview(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal intDeliveryLocationID As Integer, ByVal strPurchaseOrder As String, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal intQuantity As Integer, ByVal strNotes As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersPreview", New Object() {strAccessCode, intCompanyID, intDeliveryLocationID, strPurchaseOrder, intSKUID, strStartDate, intQuantity, strNotes, intLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0, matching OrdersPreview. Pass only the handle from BeginOrdersPreview.
        ''' </summary>
        Public Sub EndOrdersPreview(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

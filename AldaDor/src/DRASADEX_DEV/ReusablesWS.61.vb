' Acts as a client-side SOAP proxy. Each remote operation has a blocking method plus a Begin/End
' pair, and all of them pack their arguments into an object array for the inherited Invoke,
' BeginInvoke or EndInvoke of SoapHttpClientProtocol. Only the blocking method carries the
' SoapDocumentMethod attribute. Its Begin counterpart passes the same operation name string, so
' the serializer reads that blocking method's signature on both paths. Replies come back as an
' object array with the return value first (if any), then each ByRef value in declaration order,
' and the methods copy those slots back into the caller's variables. Connection settings such as
' the endpoint URL and timeout belong to the inherited base class, not to these methods.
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
        ''' The SOAPAction and both namespaces here must match the service description exactly, or
        ''' the server will not route the request. Wrapped style puts all parameters as child
        ''' elements of one element named after the operation, and Literal means they follow the
        ''' schema without SOAP encoding. Invoke finds this attribute through the method name
        ''' string, so renaming this Sub without changing that string breaks the blocking call and
        ''' its Begin variant alike.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceDelete(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage travels in the request as well as the reply, because the serializer
            ' treats a ByRef parameter as in/out. Whatever value the caller holds is sent, and a
            ' new value replaces it below. The array must list values in the same order as the
            ' parameter list, since the serializer maps them by position.
            Dim results() As Object = Me.Invoke("POServiceDelete", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return value, so the only output, the message, lands in results(0). If
            ' the reply carries no message element, CType(Nothing, String) leaves strMessage as
            ' Nothing rather than an empty string.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is taken ByVal here because nothing can be written back before the call
        ''' finishes; the reply's message only surfaces through EndPOServiceDelete. The returned
        ''' IAsyncResult is the handle the caller must later pass to that End method.
        ''' </summary>
        Public Function BeginPOServiceDelete(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string "POServiceDelete" makes the base class use the blocking method's
            ' attribute and signature to build this request. A mismatch between this array and
            ' that signature would serialize the wrong values into the wrong elements.
            Return Me.BeginInvoke("POServiceDelete", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndPOServiceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the reply arrives if the call is still running. It also
            ' rethrows any SOAP fault or transport error raised during the call, so exceptions
            ' surface here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches the blocking POServiceDelete: with no return value, the
            ' message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceLocationList(ByVal strAccessCode As String, ByVal POCategoryServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Unlike the Sub operations, this one has a return value, which shifts every ByRef
            ' output one slot to the right in the reply array.
            Dim results() As Object = Me.Invoke("POServiceLocationList", New Object() {strAccessCode, POCategoryServiceID, strMessage, strModuleName, strPageName, strUsername})
            ' For example, a reply holding a table and the text "done" yields results(0) = the
            ' table and results(1) = "done". strMessage receives "done" and the table is returned
            ' below.
            strMessage = CType(results(1),String)
            ' CType here is only a cast. If the server sends no table, Nothing is returned, so
            ' callers should test the result before reading Rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin variant sends the same six values. The table and the updated message are only
        ''' obtainable through EndPOServiceLocationList with the returned IAsyncResult.
        ''' </summary>
        Public Function BeginPOServiceLocationList(ByVal strAccessCode As String, ByVal POCategoryServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceLocationList", New Object() {strAccessCode, POCategoryServiceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndPOServiceLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1, not 0, because slot 0 is taken by the returned table, exactly as in the
            ' blocking POServiceLocationList.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The save operation carries the most scalar arguments of the location calls. Both
        ''' identifiers travel as Long, which the XML serializer declares as a 64-bit type, so
        ''' changing either to Integer would alter the message schema.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceLocationSave(ByVal strAccessCode As String, ByVal lngPOCategoryServiceLocationID As Long, ByVal lngPOCategoryServiceID As Long, ByVal intLocationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngPricingModelID As Long, ByVal dblPricingModelValue As Decimal, ByVal bolUseRTI As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strStartDate and strEndDate go out as text exactly as the caller gives them; no date
            ' parsing or checking happens on the client side. The Decimal is serialized as an XML
            ' decimal, and the Boolean as true or false.
            Dim results() As Object = Me.Invoke("POServiceLocationSave", New Object() {strAccessCode, lngPOCategoryServiceLocationID, lngPOCategoryServiceID, intLocationID, strStartDate, strEndDate, lngPricingModelID, dblPricingModelValue, bolUseRTI, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub, the save returns no value, so its only output, the message, is at
            ' results(0). Any status the server reports comes back only as this text.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The parameter list matches the blocking save, except that strMessage is ByVal and the
        ''' callback and state object are appended. Those two go to BeginInvoke and are not part of
        ''' the SOAP message.
        ''' </summary>
        Public Function BeginPOServiceLocationSave(ByVal strAccessCode As String, ByVal lngPOCategoryServiceLocationID As Long, ByVal lngPOCategoryServiceID As Long, ByVal intLocationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngPricingModelID As Long, ByVal dblPricingModelValue As Decimal, ByVal bolUseRTI As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceLocationSave", New Object() {strAccessCode, lngPOCategoryServiceLocationID, lngPOCategoryServiceID, intLocationID, strStartDate, strEndDate, lngPricingModelID, dblPricingModelValue, bolUseRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndPOServiceLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Call this only with the IAsyncResult returned by BeginPOServiceLocationSave. A
            ' handle from another Begin call would be matched against the wrong reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceLocationDelete(ByVal strAccessCode As String, ByVal lngPOServiceLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The identifier passed here is the location-level record, not the category service
            ' record used by POServiceDelete. Both are Long, so passing the wrong one compiles
            ' without complaint.
            Dim results() As Object = Me.Invoke("POServiceLocationDelete", New Object() {strAccessCode, lngPOServiceLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Same layout as the other Sub operations: no return value, so the message is the
            ' first and only output slot.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginPOServiceLocationDelete(ByVal strAccessCode As String, ByVal lngPOServiceLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceLocationDelete", New Object() {strAccessCode, lngPOServiceLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndPOServiceLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke returns the same array layout as the blocking POServiceLocationDelete, so
            ' results(0) is again the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceListExpense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceListExpense(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Besides the ByRef message, only the access code and the three context strings are
            ' sent; the operation takes no filter or identifier.
            Dim results() As Object = Me.Invoke("POServiceListExpense", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The returned table occupies slot 0, so the message follows at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPOServiceListExpense(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message sent here is the caller's current value, passed ByVal. The server's
            ' reply value only reaches the caller through EndPOServiceListExpense.
            Return Me.BeginInvoke("POServiceListExpense", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndPOServiceListExpense(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the same two slots as the blocking list: table at 0, message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceListIncome", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceListIncome(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same request shape as POServiceListExpense. The two calls differ only in the
            ' operation name, which selects a different SOAPAction and wrapper element.
            Dim results() As Object = Me.Invoke("POServiceListIncome", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message is taken from index 1 because the table holds index 0. Swapping these
            ' casts would fail at run time, since CType cannot turn a DataTable into a String.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPOServiceListIncome(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the name "POServiceListIncome", so the serializer takes its layout from the
            ' blocking income method rather than the expense one.
            Return Me.BeginInvoke("POServiceListIncome", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndPOServiceListIncome(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Layout follows the blocking income call: the table is at index 0, the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here strUsername precedes strPageName, the reverse of most neighbouring methods. A
        ''' caller passing arguments by position must follow this order, or the two strings are sent
        ''' in each other's elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceListByCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceListByCategory(ByVal strAccessCode As String, ByVal intPOCategoryID As Integer, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The array mirrors the declared order, including the swapped user and page strings,
            ' so the wire order matches the blocking method's signature.
            Dim results() As Object = Me.Invoke("POServiceListByCategory", New Object() {strAccessCode, intPOCategoryID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName})
            ' With the table in slot 0, the message is in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPOServiceListByCategory(ByVal strAccessCode As String, ByVal intPOCategoryID As Integer, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant keeps the same user-before-page order as the blocking method,
            ' which must stay in step with the signature the serializer reads.
            Return Me.BeginInvoke("POServiceListByCategory", New Object() {strAccessCode, intPOCategoryID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndPOServiceListByCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same two-slot reply layout applies when completing the asynchronous call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderApprovedListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderApprovedListByLocation(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Takes a single Long location identifier plus the context strings. The approved-order
            ' table comes back in slot 0.
            Dim results() As Object = Me.Invoke("PurchaseOrderApprovedListByLocation", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 holds the message because the table occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPurchaseOrderApprovedListByLocation(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderApprovedListByLocation", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndPurchaseOrderApprovedListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slots as the blocking call: the table at 0, the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The order identifier here is an Integer, while most other identifiers in this class are
        ''' Long. The XML type follows the declared type, so widening it changes the contract with
        ''' the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemOpenList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderItemOpenList(ByVal strAccessCode As String, ByVal intPOID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Values go out in signature order; intPOID is serialized as a 32-bit value.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemOpenList", New Object() {strAccessCode, intPOID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPurchaseOrderItemOpenList(ByVal strAccessCode As String, ByVal intPOID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderItemOpenList", New Object() {strAccessCode, intPOID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndPurchaseOrderItemOpenList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 and the table at index 0, as in the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderItemSettings(ByVal strAccessCode As String, ByVal lngPOItemID As Long, ByVal lngPreferredLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends the item identifier and the preferred location identifier, both Long, before
            ' the ByRef message.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemSettings", New Object() {strAccessCode, lngPOItemID, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' The reply layout is the table at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPurchaseOrderItemSettings(ByVal strAccessCode As String, ByVal lngPOItemID As Long, ByVal lngPreferredLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderItemSettings", New Object() {strAccessCode, lngPOItemID, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndPurchaseOrderItemSettings(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the same slots as the blocking PurchaseOrderItemSettings.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like POServiceListByCategory, this puts strUsername before strPageName. Callers passing
        ''' arguments by position must keep that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceSettings(ByVal strAccessCode As String, ByVal lngServiceID As Long, ByVal lngPreferredLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The order matches the signature, with user before page, so each string fills its
            ' declared element.
            Dim results() As Object = Me.Invoke("ServiceSettings", New Object() {strAccessCode, lngServiceID, lngPreferredLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName})
            ' The table returned by the operation occupies slot 0, leaving the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginServiceSettings(ByVal strAccessCode As String, ByVal lngServiceID As Long, ByVal lngPreferredLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceSettings", New Object() {strAccessCode, lngServiceID, lngPreferredLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndServiceSettings(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Completing asynchronously yields the same layout: the table at index 0, the message
            ' at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The only operation with two ByRef outputs before the context strings. It passes record
        ''' bounds, seven filter strings and sort settings as plain values, without checking them on
        ''' the client side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServicePurchaseOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServicePurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOServiceID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with the caller's current value as well as returned,
            ' because the serializer treats ByRef as in/out. The start and end record numbers and
            ' the filter text go out exactly as given.
            Dim results() As Object = Me.Invoke("POServicePurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOServiceID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds the table, then the ByRef values in declaration order. For example,
            ' a reply of a 25-row table, 140 and an empty message sets intTotalRecCount to 140. If
            ' the count element is absent, CType(Nothing, Integer) gives 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count, in slot 2, because intTotalRecCount is declared
            ' before strMessage.
            strMessage = CType(results(2),String)
            ' The table returned by the operation is always at slot 0, ahead of both ByRef
            ' outputs.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef values become ByVal inputs here. The server's count and message are only
        ''' obtained through EndPOServicePurchaseOrders.
        ''' </summary>
        Public Function BeginPOServicePurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOServiceID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServicePurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOServiceID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method exposes both outputs ByRef, in the same order as their slots in the
        ''' reply.
        ''' </summary>
        Public Function EndPOServicePurchaseOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is at index 1 and the message at index 2, matching the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub that sends order and item identifiers, a text code, a Long quantity and a Decimal
        ''' value. Only a message comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServiceRTI(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal lngPOItemID As Long, ByVal strRTI As String, ByVal lngQuantity As Long, ByVal dblValue As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The Decimal is serialized as an XML decimal, so its precision reaches the server
            ' without floating-point rounding on the client side.
            Dim results() As Object = Me.Invoke("ServiceRTI", New Object() {strAccessCode, lngPurchaseOrderID, lngPOItemID, strRTI, lngQuantity, dblValue, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the single output, the message, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginServiceRTI(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal lngPOItemID As Long, ByVal strRTI As String, ByVal lngQuantity As Long, ByVal dblValue As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same ten-value request as the blocking ServiceRTI. The message it sends
            ' is the caller's current text.
            Return Me.BeginInvoke("ServiceRTI", New Object() {strAccessCode, lngPurchaseOrderID, lngPOItemID, strRTI, lngQuantity, dblValue, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndServiceRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Matches the blocking layout: the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one takes no page name and has two ByRef outputs,
        ''' strMessage and strTicket. Both are sent with their current values and replaced from the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceRTINoPO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServiceRTINoPO(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngServiceID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngTimeValue As Long, ByVal decCostValue As Decimal, ByVal lngOccurrencesValue As Long, ByVal lngRepairTicket As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByRef strTicket As String)
            ' Sixteen values in signature order. strMessage and strTicket appear in their declared
            ' positions, so their current contents reach the server too.
            Dim results() As Object = Me.Invoke("ServiceRTINoPO", New Object() {strAccessCode, lngLocationID, lngDeviceID, lngServiceID, strRTI, lngSKUID, lngQuantity, lngTimeValue, decCostValue, lngOccurrencesValue, lngRepairTicket, strNotes, strMessage, strModuleName, strUserName, strTicket})
            ' With no return value, the outputs fill the array from index 0 in declaration order,
            ' and strMessage is declared first.
            strMessage = CType(results(0),String)
            ' The ticket follows in slot 1. For example, a reply carrying a message and a ticket
            ' number puts the message at 0 and the ticket text at 1.
            strTicket = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both outputs become ByVal inputs here, so their reply values are unreachable until the
        ''' result is collected.
        ''' </summary>
        Public Function BeginServiceRTINoPO(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngServiceID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngTimeValue As Long, ByVal decCostValue As Decimal, ByVal lngOccurrencesValue As Long, ByVal lngRepairTicket As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The reply that EndInvoke returns for this handle has the same two-slot layout as the
            ' blocking call: the message at 0, the ticket at 1.
            Return Me.BeginInvoke("ServiceRTINoPO", New Object() {strAccessCode, lngLocationID, lngDeviceID, lngServiceID, strRTI, lngSKUID, lngQuantity, lngTimeValue, decCostValue, lngOccurrencesValue, lngRepairTicket, strNotes, strMessage, strModuleName, strUserName, strTicket}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

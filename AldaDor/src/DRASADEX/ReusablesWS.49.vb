' Exposes a set of remote SOAP operations as ordinary methods on a client proxy class, so callers
' pass arguments and get back a DataTable, a Boolean or nothing, along with updated ByRef values.
' Each synchronous method packs its arguments in declaration order into an Object array and hands
' it to the inherited Invoke. It then copies the returned array back: slot 0 holds the return
' value when there is one, and the following slots hold the ByRef parameters in the order they are
' declared. Most operations also have a Begin/End pair. Begin starts the same request through the
' base class's asynchronous path and returns an IAsyncResult, and the matching End, called with
' that result, unpacks the response with the same slot layout. Option Strict Off allows late
' binding and implicit narrowing in this file, though every result conversion here is written out
' with CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This is a document/literal wrapped call. The request is one element named after the
        ''' operation, with the parameters as children in declaration order. The response element
        ''' holds the return value followed by every ByRef parameter. The first attribute argument
        ''' is the SOAP action header sent with each request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceSettings(ByVal strAccessCode As String, ByVal lngServiceID As Long, ByVal lngPreferredLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' strMessage is sent with whatever value the caller holds, because ByRef parameters
            ' travel in both directions. The array order must match the parameter list exactly,
            ' since Invoke serializes the values by position against this method's signature.
            Dim results() As Object = Me.Invoke("ServiceSettings", New Object() {strAccessCode, lngServiceID, lngPreferredLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName})
            ' The DataTable return value takes slot 0, so the only ByRef parameter lands in slot
            ' 1. If Invoke throws, for example a SoapException for a server fault, neither
            ' strMessage nor the return value is assigned.
            strMessage = CType(results(1),String)
            ' CType of a Nothing slot yields Nothing, so callers have to handle a missing table
            ' themselves.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variants take every ByRef parameter ByVal. The current values only seed the
        ''' request, and the updated values come back later through the matching End method.
        ''' BeginInvoke looks up the call settings by the name string, so that string must equal the
        ''' synchronous method's name.
        ''' </summary>
        Public Function BeginServiceSettings(ByVal strAccessCode As String, ByVal lngServiceID As Long, ByVal lngPreferredLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the request completes, and asyncState is handed back unchanged
            ' through the IAsyncResult for the caller's own use.
            Return Me.BeginInvoke("ServiceSettings", New Object() {strAccessCode, lngServiceID, lngPreferredLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginServiceSettings. EndInvoke blocks until
        ''' the response arrives and rethrows any error the request raised.
        ''' </summary>
        Public Function EndServiceSettings(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout is the same as in the synchronous call: the table in 0 and the
            ' message in 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Record range, filter strings, sort settings and location are only forwarded. Nothing is
        ''' checked on this side, so an empty filter or a reversed start/end pair reaches the server
        ''' exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServicePurchaseOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServicePurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOServiceID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both ByRef values, intTotalRecCount and strMessage, are sent with whatever the
            ' caller currently holds, at positions 15 and 16 of the array.
            Dim results() As Object = Me.Invoke("POServicePurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOServiceID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef parameters follow the return value in declaration order, so slot 1 is
            ' intTotalRecCount and slot 2 is strMessage. For example, a reply with a table, 42 and
            ' a message arrives as {table, 42, message}, and the count becomes 42. A Nothing in
            ' slot 1 converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read last; by then both ByRef values have already been assigned, even
            ' if the table itself is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The 19 operation arguments must keep the synchronous order, followed by callback and
        ''' asyncState, which BeginInvoke takes separately and does not send.
        ''' </summary>
        Public Function BeginPOServicePurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPOServiceID As Integer, ByVal filter_po As String, ByVal filter_date As String, ByVal filter_location As String, ByVal filter_shipto As String, ByVal filter_contact As String, ByVal filter_status As String, ByVal filter_total As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServicePurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, intPOServiceID, filter_po, filter_date, filter_location, filter_shipto, filter_contact, filter_status, filter_total, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginPOServicePurchaseOrders. A result from a different Begin call would
        ''' give an array whose slots do not match these casts.
        ''' </summary>
        Public Function EndPOServicePurchaseOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This mirrors the synchronous unpacking: count from slot 1 and message from slot 2,
            ' with the table returned from slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub, so the response carries no return value, only the ByRef parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServiceRTI(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal lngPOItemID As Long, ByVal strRTI As String, ByVal lngQuantity As Long, ByVal dblValue As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' dblValue is declared Decimal and is serialized as an XML decimal, so it keeps its
            ' exact value without floating-point rounding.
            Dim results() As Object = Me.Invoke("ServiceRTI", New Object() {strAccessCode, lngPurchaseOrderID, lngPOItemID, strRTI, lngQuantity, dblValue, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value the message sits in slot 0 rather than slot 1. Copying the
            ' Function pattern here and reading slot 1 would index past the end of the array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is passed ByVal here, since its updated value only becomes available from
        ''' EndServiceRTI.
        ''' </summary>
        Public Function BeginServiceRTI(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal lngPOItemID As Long, ByVal strRTI As String, ByVal lngQuantity As Long, ByVal dblValue As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceRTI", New Object() {strAccessCode, lngPurchaseOrderID, lngPOItemID, strRTI, lngQuantity, dblValue, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for completion if needed, then the single ByRef result is read from slot
        ''' 0.
        ''' </summary>
        Public Sub EndServiceRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The two ByRef parameters are not next to each other in the signature. Only their
        ''' relative order counts: strMessage comes before strTicket, so they come back in slots 0
        ''' and 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceRTINoPO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServiceRTINoPO(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngServiceID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngTimeValue As Long, ByVal decCostValue As Decimal, ByVal lngOccurrencesValue As Long, ByVal lngRepairTicket As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByRef strTicket As String)
            ' strTicket is sent too, at the last array position, even though the caller usually
            ' only reads it afterwards.
            Dim results() As Object = Me.Invoke("ServiceRTINoPO", New Object() {strAccessCode, lngLocationID, lngDeviceID, lngServiceID, strRTI, lngSKUID, lngQuantity, lngTimeValue, decCostValue, lngOccurrencesValue, lngRepairTicket, strNotes, strMessage, strModuleName, strUserName, strTicket})
            strMessage = CType(results(0),String)
            ' The response for this Sub arrives as {message, ticket}. Swapping the indexes would
            ' swap the two strings silently, because both casts are to String.
            strTicket = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' All 16 operation arguments are repeated in the same order before callback and
        ''' asyncState.
        ''' </summary>
        Public Function BeginServiceRTINoPO(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngServiceID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngTimeValue As Long, ByVal decCostValue As Decimal, ByVal lngOccurrencesValue As Long, ByVal lngRepairTicket As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceRTINoPO", New Object() {strAccessCode, lngLocationID, lngDeviceID, lngServiceID, strRTI, lngSKUID, lngQuantity, lngTimeValue, decCostValue, lngOccurrencesValue, lngRepairTicket, strNotes, strMessage, strModuleName, strUserName, strTicket}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks both ByRef values with the same slot order as ServiceRTINoPO, message first and
        ''' then ticket.
        ''' </summary>
        Public Sub EndServiceRTINoPO(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef strTicket As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
            strTicket = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Takes one purchase order ID and returns a DataTable, with the usual message as the only
        ''' ByRef value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderPrint", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderPrint(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments. strMessage is at array position 2 on the way in but comes back in
            ' slot 1 of the response.
            Dim results() As Object = Me.Invoke("PurchaseOrderPrint", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Must be finished with EndPurchaseOrderPrint on the returned IAsyncResult to get the
        ''' table.
        ''' </summary>
        Public Function BeginPurchaseOrderPrint(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderPrint", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is in slot 0 and the message in slot 1, the same as the synchronous call.
        ''' </summary>
        Public Function EndPurchaseOrderPrint(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngTicketHistoryID is ByRef, so its current value is sent and then overwritten with the
        ''' value the server returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveSupplierTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveSupplierTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngTicketHistoryID goes second in the array, right after the access code, matching
            ' its place in the signature.
            Dim results() As Object = Me.Invoke("TicketSaveSupplierTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, strMessage, strModuleName, strPageName, strUserName})
            ' This Sub has no return value, so the first ByRef parameter, lngTicketHistoryID,
            ' takes slot 0 and strMessage takes slot 1. A Nothing in slot 0 converts to 0, which
            ' would overwrite the ID the caller passed in.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngTicketHistoryID and strMessage are ByVal here. Their returned values come only from
        ''' EndTicketSaveSupplierTicket.
        ''' </summary>
        Public Function BeginTicketSaveSupplierTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngTicketCategoryID As Long, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveSupplierTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngTicketCategoryID, lngSKUID, lngQuantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the ID from slot 0 and the message from slot 1, exactly as the synchronous call
        ''' does.
        ''' </summary>
        Public Sub EndTicketSaveSupplierTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' This has the same in-out ID pattern as the supplier variant, but with severity,
        ''' application, browser and release values added. The two release parameters are declared
        ''' Long and are sent as XML longs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveWaveTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveWaveTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSeverityID As Long, ByVal lngTicketCategoryID As Long, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strRequestedRelease As Long, ByVal strActualRelease As Long)
            ' Seventeen values in signature order. Inserting a parameter means updating this array
            ' and the Begin variant at the same position.
            Dim results() As Object = Me.Invoke("TicketSaveWaveTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSeverityID, lngTicketCategoryID, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, strMessage, strModuleName, strPageName, strUserName, strRequestedRelease, strActualRelease})
            ' The ID is in slot 0 and the message in slot 1, because these are the only ByRef
            ' parameters and no value is returned.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Seventeen operation arguments, then callback and asyncState.
        ''' </summary>
        Public Function BeginTicketSaveWaveTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSeverityID As Long, ByVal lngTicketCategoryID As Long, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strRequestedRelease As Long, ByVal strActualRelease As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveWaveTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSeverityID, lngTicketCategoryID, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, strMessage, strModuleName, strPageName, strUserName, strRequestedRelease, strActualRelease}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two ByRef values as TicketSaveWaveTicket.
        ''' </summary>
        Public Sub EndTicketSaveWaveTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The longest signature here. strEffectiveDate and strNeedByDate travel as plain strings,
        ''' so no date parsing or formatting happens on this side. The eight dimension and weight
        ''' values go as XML decimals, and the two unit-of-measure IDs as integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveInternalTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveInternalTicket(ByVal strAccessCode As String, ByRef lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal lngChangeSKUID As Long, ByVal strStensil As String, ByVal strEffectiveDate As String, ByVal strPartNumber As String, ByVal strNeedByDate As String, ByVal lngQuantity As Long, ByVal strFootprint As String, ByVal strPartOrientation As String, ByVal lngSubCategoryID As Long, ByVal lngTicketCategoryID As Long, ByVal lngOptionalQuantity As Long, ByVal strSKUPartNumber As String, ByVal strSKUPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal dcLength As Decimal, ByVal dcWidth As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal intLengthUOMID As Integer, ByVal intWeightUOMID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array must list all 39 values in exactly the signature's order. The Decimal and
            ' Integer values are matched by position, so a shifted entry would be serialized under
            ' the wrong element or fail the type check.
            Dim results() As Object = Me.Invoke("TicketSaveInternalTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSupplierID, lngSKUID, lngChangeSKUID, strStensil, strEffectiveDate, strPartNumber, strNeedByDate, lngQuantity, strFootprint, strPartOrientation, lngSubCategoryID, lngTicketCategoryID, lngOptionalQuantity, strSKUPartNumber, strSKUPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, dcLength, dcWidth, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, intLengthUOMID, intWeightUOMID, strMessage, strModuleName, strPageName, strUserName})
            ' Only lngTicketHistoryID and strMessage are ByRef, so the response has exactly two
            ' slots, ID then message, despite the long request.
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Must stay in step with the synchronous parameter list, because BeginInvoke serializes
        ''' against that method's definition by name.
        ''' </summary>
        Public Function BeginTicketSaveInternalTicket(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strDescription As String, ByVal lngLocationID As Long, ByVal strReference As String, ByVal lngSupplierID As Long, ByVal lngSKUID As Long, ByVal lngChangeSKUID As Long, ByVal strStensil As String, ByVal strEffectiveDate As String, ByVal strPartNumber As String, ByVal strNeedByDate As String, ByVal lngQuantity As Long, ByVal strFootprint As String, ByVal strPartOrientation As String, ByVal lngSubCategoryID As Long, ByVal lngTicketCategoryID As Long, ByVal lngOptionalQuantity As Long, ByVal strSKUPartNumber As String, ByVal strSKUPartDescription As String, ByVal lngSKUCategoryID As Long, ByVal lngSKUSubCategoryID As Long, ByVal lngColorID As Long, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal dcLength As Decimal, ByVal dcWidth As Decimal, ByVal dcHeight As Decimal, ByVal dcWeight As Decimal, ByVal dcCollapsedLength As Decimal, ByVal dcCollapsedWidth As Decimal, ByVal dcCollapsedHeight As Decimal, ByVal dcCollapsedWeight As Decimal, ByVal intLengthUOMID As Integer, ByVal intWeightUOMID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveInternalTicket", New Object() {strAccessCode, lngTicketHistoryID, strDescription, lngLocationID, strReference, lngSupplierID, lngSKUID, lngChangeSKUID, strStensil, strEffectiveDate, strPartNumber, strNeedByDate, lngQuantity, strFootprint, strPartOrientation, lngSubCategoryID, lngTicketCategoryID, lngOptionalQuantity, strSKUPartNumber, strSKUPartDescription, lngSKUCategoryID, lngSKUSubCategoryID, lngColorID, lngOwnerID, lngSubOwnerID, dcLength, dcWidth, dcHeight, dcWeight, dcCollapsedLength, dcCollapsedWidth, dcCollapsedHeight, dcCollapsedWeight, intLengthUOMID, intWeightUOMID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same two-slot unpacking as the synchronous internal ticket save.
        ''' </summary>
        Public Sub EndTicketSaveInternalTicket(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketHistoryID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The attachment bytes are sent as base64 text inside the XML body, so the whole file is
        ''' held in memory and grows by a third. For example, a 300,000-byte file becomes 400,000
        ''' characters of base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal strTicketType As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal attachment() As Byte, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' filename and the path string are forwarded as given; nothing is checked for them
            ' here.
            Dim results() As Object = Me.Invoke("TicketSaveAttachment", New Object() {strAccessCode, tickethistoryid, strTicketType, attachment, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only ByRef parameter of a Sub, so it is read from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This parameter carries no base64Binary attribute, but BeginInvoke takes the
        ''' serialization settings from the synchronous method it finds by name, so the bytes are
        ''' still encoded the same way.
        ''' </summary>
        Public Function BeginTicketSaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal strTicketType As String, ByVal attachment() As Byte, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSaveAttachment", New Object() {strAccessCode, tickethistoryid, strTicketType, attachment, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single message result from slot 0.
        ''' </summary>
        Public Sub EndTicketSaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes only the access code, module name and user name besides the message, and returns a
        ''' DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyProfileDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyProfileDetail(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits second in the request array but, as the only ByRef parameter, comes
            ' back in slot 1 after the table.
            Dim results() As Object = Me.Invoke("CompanyProfileDetail", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only four operation arguments precede callback and asyncState.
        ''' </summary>
        Public Function BeginCompanyProfileDetail(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyProfileDetail", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is in slot 0 and the message in slot 1, matching CompanyProfileDetail.
        ''' </summary>
        Public Function EndCompanyProfileDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The company image goes as base64 text. The coordinate, phone and zip values are strings
        ''' sent unchanged, and country and state are integer IDs. Here strMessage is declared last,
        ''' yet it still follows the Boolean return value directly in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyProfileSaveCompanyDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyProfileSaveCompanyDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strCompanyName As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strCompanyWebSite As String, ByVal strSupplierNumber As String, ByVal strModuleName As String, ByVal strUserName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytCompanyImage() As Byte, ByRef strMessage As String) As Boolean
            ' All 18 values in signature order; bytCompanyImage is next to last and strMessage is
            ' last.
            Dim results() As Object = Me.Invoke("CompanyProfileSaveCompanyDetails", New Object() {strAccessCode, intCompanyProfileID, strCompanyName, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strCompanyWebSite, strSupplierNumber, strModuleName, strUserName, bytCompanyImage, strMessage})
            ' Slot positions in the response count only the return value and the ByRef parameters,
            ' not where a parameter sits in the signature. A reply of {True, message} therefore
            ' puts the message in slot 1.
            strMessage = CType(results(1),String)
            ' CType of a Nothing slot to Boolean yields False, so a missing result reads the same
            ' as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

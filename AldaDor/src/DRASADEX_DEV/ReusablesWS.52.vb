' Client-side SOAP proxy methods that forward inventory, service-ticket, tote-grouping, label and
' lookup requests to a remote web service and hand back its replies. Each operation has three
' entry points: a blocking call built on Invoke, a Begin method that starts the same request
' through BeginInvoke, and an End method that collects the reply through EndInvoke. The blocking
' and End forms unpack one shared reply layout: the return value first, if there is one, then each
' ByRef value in parameter order. Every call goes through the SoapHttpClientProtocol base, which
' owns the connection settings; the methods here keep no state of their own.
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
        ''' The attribute sets the SOAP action and the request and response namespaces, and uses
        ''' literal, wrapped encoding, so the parameter names and their order form the XML message.
        ''' Renaming or reordering parameters changes the wire format and must match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRTIsByInventoryAging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRTIsByInventoryAging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Invoke serializes the array in the order given, so the array order must match the
            ' parameter order the attribute describes. intTotalRows and strMessage are ByRef, so
            ' their current values are sent to the service as well as read back.
            Dim results() As Object = Me.Invoke("LocationRTIsByInventoryAging", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, strAgingType, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName})
            ' The reply array holds the DataTable at index 0, then the ByRef values in declaration
            ' order: intTotalRows at 1 and strMessage at 2. If the reply holds Nothing here, CType
            ' to Integer gives 0.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' A result that is not a DataTable makes CType throw InvalidCastException, so a change
            ' to the server's return type shows up here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef values become ByVal here because they only go out in the request. Their
        ''' updated values come back only through EndLocationRTIsByInventoryAging, which must be
        ''' given the IAsyncResult this method returns.
        ''' </summary>
        Public Function BeginLocationRTIsByInventoryAging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal strAgingType As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState are passed through untouched, so the callback receives
            ' the same IAsyncResult that End needs.
            Return Me.BeginInvoke("LocationRTIsByInventoryAging", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, strAgingType, filterDynamic, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndLocationRTIsByInventoryAging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call to finish if it is still running, and rethrows any
            ' fault or transport error raised during the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index layout matches the blocking method: 0 is the table, 1 is the row count and
            ' 2 is the message. Keep both methods in step when the operation changes.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation returns nothing, so the reply carries only the ByRef SystemAuditModel.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MergeSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MergeSKUs(ByRef objSystemAuditModel As SystemAuditModel, ByVal intSKUID As Integer, ByVal intMergeSKUID As Integer)
            ' objSystemAuditModel is serialized as XML into the request, so only its members that
            ' XmlSerializer can write reach the service.
            Dim results() As Object = Me.Invoke("MergeSKUs", New Object() {objSystemAuditModel, intSKUID, intMergeSKUID})
            ' With no return value, index 0 holds the first ByRef parameter, which is the audit
            ' model sent back by the service. The caller's variable is replaced by a new
            ' deserialized instance rather than updated in place.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit model is taken ByVal, so a caller that wants the server's updated copy must
        ''' call EndMergeSKUs with a ByRef variable.
        ''' </summary>
        Public Function BeginMergeSKUs(ByVal objSystemAuditModel As SystemAuditModel, ByVal intSKUID As Integer, ByVal intMergeSKUID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MergeSKUs", New Object() {objSystemAuditModel, intSKUID, intMergeSKUID}, callback, asyncState)
        End Function
        
        Public Sub EndMergeSKUs(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            ' Any exception from the SKU merge on the service side surfaces here, not in
            ' BeginMergeSKUs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index mirrors MergeSKUs: the single reply element is the updated audit model.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The location ID is a Long, unlike the Integer IDs used by LocationRTIsByInventoryAging,
        ''' so it is sent as a 64-bit value. The date filters are plain strings, and the client does
        ''' no parsing or checking of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTicketGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec, intEndRec, the status and duration IDs and the filter and sort strings
            ' go out exactly as given. The client does no range or format checking, so the service
            ' alone decides how an empty filter or a reversed range is handled.
            Dim results() As Object = Me.Invoke("ServiceTicketGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is table at 0, then intTotalRecCount at 1 and strMessage at 2,
            ' following the two ByRef parameters in declaration order.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable is the only value the function returns. The count and message reach
            ' the caller only through the ByRef variables.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request content matches the blocking form argument for argument. Only the last two
        ''' parameters, callback and asyncState, are extra, and they are not sent to the service.
        ''' </summary>
        Public Function BeginServiceTicketGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceTicketGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndServiceTicketGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Calling this twice with the same IAsyncResult, or with one from another operation,
            ' is not supported by the base class.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same index mapping as ServiceTicketGridView applies: 1 is the total count and 2
            ' is the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation is keyed by a Long ticket ID and shares the paging, filter and sort
        ''' parameters of the other grid operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketsServiceTicketsGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketsServiceTicketsGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTicketID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order puts lngTicketID between the paging values and filterDynamic. A
            ' change on the service side must keep this exact order.
            Dim results() As Object = Me.Invoke("TicketsServiceTicketsGrid", New Object() {strAccessCode, intStartRec, intEndRec, lngTicketID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is laid out like the other grid operations: 0 is the table, 1 is
            ' intTotalRecCount and 2 is strMessage.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are sent as inputs only. Read their returned values from
        ''' EndTicketsServiceTicketsGrid.
        ''' </summary>
        Public Function BeginTicketsServiceTicketsGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTicketID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketsServiceTicketsGrid", New Object() {strAccessCode, intStartRec, intEndRec, lngTicketID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTicketsServiceTicketsGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the reply arrives, or rethrows the failure of the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the record count and index 2 is the message, the same as in the blocking
            ' form.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' There is a single ByRef value, so the reply has two elements: the table and strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTicketDetail(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intServiceTransactionID is an Integer here, unlike the Long IDs of the ticket grid
            ' operations, so values beyond the Integer range cannot be passed.
            Dim results() As Object = Me.Invoke("ServiceTicketDetail", New Object() {strAccessCode, intServiceTransactionID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter, strMessage sits at index 1, right after the returned table
            ' at 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent with its current value. Its replacement comes only from
        ''' EndServiceTicketDetail.
        ''' </summary>
        Public Function BeginServiceTicketDetail(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceTicketDetail", New Object() {strAccessCode, intServiceTransactionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndServiceTicketDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any SOAP fault raised during the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is strMessage, the same as in ServiceTicketDetail.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation is a Sub, so no table comes back. The only reply value is the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServiceTicketSave(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByVal strBarcode As String, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intTimeValue As Integer, ByVal decCostValue As Decimal, ByVal intOccurrenceValue As Integer, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' decCostValue is serialized as an xsd decimal, and the quantity, time and occurrence
            ' values as Integers. Any value check happens on the service.
            Dim results() As Object = Me.Invoke("ServiceTicketSave", New Object() {strAccessCode, intServiceTransactionID, strBarcode, intSKUID, intQuantity, intTimeValue, decCostValue, intOccurrenceValue, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, index 0 is strMessage, the only ByRef parameter. A caller that
            ' needs to know whether the save succeeded has only this message and any exception
            ' from Invoke.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The request is identical to the blocking form. The message comes back only through
        ''' EndServiceTicketSave.
        ''' </summary>
        Public Function BeginServiceTicketSave(ByVal strAccessCode As String, ByVal intServiceTransactionID As Integer, ByVal strBarcode As String, ByVal intSKUID As Integer, ByVal intQuantity As Integer, ByVal intTimeValue As Integer, ByVal decCostValue As Decimal, ByVal intOccurrenceValue As Integer, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ServiceTicketSave", New Object() {strAccessCode, intServiceTransactionID, strBarcode, intSKUID, intQuantity, intTimeValue, decCostValue, intOccurrenceValue, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndServiceTicketSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' A failed save surfaces as an exception here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message, because the operation returns nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strCountType is passed through as free text; the client does not check its value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTVRecordsRTIBySKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTVRecordsRTIBySKU(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strCountType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is the access code, the SKU and count type, strMessage, then the
            ' three names sent with the call.
            Dim results() As Object = Me.Invoke("GetTVRecordsRTIBySKU", New Object() {strAccessCode, intSKUID, strCountType, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage comes back at index 1, with the DataTable at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form takes strMessage ByVal. Read the updated message from
        ''' EndGetTVRecordsRTIBySKU.
        ''' </summary>
        Public Function BeginGetTVRecordsRTIBySKU(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strCountType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTVRecordsRTIBySKU", New Object() {strAccessCode, intSKUID, strCountType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetTVRecordsRTIBySKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any fault from the asynchronous request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends only the access code, message, module and user name, with no filter. The operation
        ''' returns the table at index 0 and strMessage at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ToteGroupingLabelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToteGroupingLabelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage goes out with whatever value the caller holds and is overwritten from the
            ' reply.
            Dim results() As Object = Me.Invoke("ToteGroupingLabelList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pair the returned IAsyncResult with EndToteGroupingLabelList to get the table and
        ''' message.
        ''' </summary>
        Public Function BeginToteGroupingLabelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ToteGroupingLabelList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndToteGroupingLabelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any exception raised by the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as ToteGroupingLabelList: four inputs, then the table at index 0 and
        ''' strMessage at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ToteGroupingPalletSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToteGroupingPalletSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order must match the parameter order because the wrapped literal
            ' binding maps them by position into the request element.
            Dim results() As Object = Me.Invoke("ToteGroupingPalletSizeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState stay on the client and are not part of the SOAP message.
        ''' </summary>
        Public Function BeginToteGroupingPalletSizeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ToteGroupingPalletSizeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndToteGroupingPalletSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for completion and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both IDs are Long, so they are serialized as 64-bit values to match the service
        ''' contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUFullPalletSizeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUFullPalletSizeList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngPalletSizeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID and lngPalletSizeID are sent unchanged. The client applies no default
            ' or check for zero.
            Dim results() As Object = Me.Invoke("SKUFullPalletSizeList", New Object() {strAccessCode, lngLocationID, lngPalletSizeID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef strMessage becomes ByVal here and its reply value is read in
        ''' EndSKUFullPalletSizeList.
        ''' </summary>
        Public Function BeginSKUFullPalletSizeList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngPalletSizeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUFullPalletSizeList", New Object() {strAccessCode, lngLocationID, lngPalletSizeID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKUFullPalletSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any failure of the asynchronous request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef strings, so the reply array holds strZPL at index 0 and strMessage
        ''' at index 1, following their declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelZPL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MasterLabelZPL(ByVal strAccessCode As String, ByVal strMasterLabel As String, ByVal strLabelSize As String, ByRef strZPL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' strZPL is an input as well as an output, so any text the caller already holds is
            ' sent to the service too.
            Dim results() As Object = Me.Invoke("MasterLabelZPL", New Object() {strAccessCode, strMasterLabel, strLabelSize, strZPL, strMessage, strModuleName, strUserName})
            ' Because there is no return value, index 0 is the first ByRef parameter, strZPL.
            ' Swapping the order of strZPL and strMessage in the signature would swap these
            ' indexes.
            strZPL = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both ByRef strings become ByVal inputs here. Their returned values come from
        ''' EndMasterLabelZPL.
        ''' </summary>
        Public Function BeginMasterLabelZPL(ByVal strAccessCode As String, ByVal strMasterLabel As String, ByVal strLabelSize As String, ByVal strZPL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelZPL", New Object() {strAccessCode, strMasterLabel, strLabelSize, strZPL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndMasterLabelZPL(ByVal asyncResult As System.IAsyncResult, ByRef strZPL As String, ByRef strMessage As String)
            ' Rethrows any fault from the label request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same mapping as MasterLabelZPL: 0 is strZPL and 1 is strMessage.
            strZPL = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' strRTI is sent as a string. The reply table is at index 0 and strMessage at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRTISKUType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRTISKUType(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, strRTI, the message, the module and the user name are sent.
            ' This operation has no page name.
            Dim results() As Object = Me.Invoke("GetRTISKUType", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Use EndGetRTISKUType with the returned IAsyncResult to read the table and message.
        ''' </summary>
        Public Function BeginGetRTISKUType(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRTISKUType", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetRTISKUType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any exception raised during the asynchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no filter parameters. The reply is the table at index 0 and strMessage at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationApplicationTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLocationApplicationTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The page name is sent between the module and user names, and that order is fixed by
            ' the wrapped binding.
            Dim results() As Object = Me.Invoke("ContractLocationApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent as an input only; read its reply value from
        ''' EndContractLocationApplicationTypesList.
        ''' </summary>
        Public Function BeginContractLocationApplicationTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLocationApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndContractLocationApplicationTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any fault from the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as ContractLocationApplicationTypesList: access code, message, module, page
        ''' and user name, returning a table and message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierOverrideList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierOverrideList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is overwritten from the reply, so its value going in has no effect on
            ' what the caller reads back.
            Dim results() As Object = Me.Invoke("CarrierOverrideList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pair the returned IAsyncResult with EndCarrierOverrideList to get the results.
        ''' </summary>
        Public Function BeginCarrierOverrideList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CarrierOverrideList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndCarrierOverrideList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the call completes and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is strMessage and index 0 is the returned table, the same as in the blocking
            ' form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

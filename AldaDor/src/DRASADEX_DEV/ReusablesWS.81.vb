' Client-side SOAP proxy members that call lease, lease SKU, shipment, order, stock-by-location,
' invoice, RMA and ticket-category operations on a remote web service, each over the
' document/literal wrapped binding set by its attribute. Most operations come as a trio: a
' blocking method that calls Invoke, a Begin method that starts the same request through
' BeginInvoke, and an End method that takes the IAsyncResult from that Begin call and unpacks the
' reply with EndInvoke. Each Invoke and BeginInvoke call here sends an access code, a module name
' and a user name with the operation's own arguments, and each reply returns a status message
' through strMessage. A reply arrives as an Object array: slot 0 holds the return value when the
' operation is a function, and the ByRef values follow in signature order, which the methods cast
' back to typed results.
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
        ''' Finishes an asynchronous GetLeaseFile request identified by asyncResult. EndInvoke waits
        ''' for the reply and rethrows any exception raised during the call, so strMessage is
        ''' assigned only when the call succeeds. Because the operation returns a DataTable, that
        ''' value is at results(0) and the ByRef message follows at results(1).
        ''' </summary>
        Public Function EndGetLeaseFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the server sent no message, the cast yields Nothing rather than failing, so
            ' callers must allow for a null strMessage.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Invoke finds this attribute's metadata by the method name string, so the method name and
        ''' the "LeaseDelete" literal must change together. The wrapped style puts the five
        ''' arguments inside a single LeaseDelete request element, in parameter order. strMessage is
        ''' ByRef, so its current value is sent to the server and then replaced by the server's
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseDelete(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' The operation returns nothing, so the reply array holds only the ByRef parameter.
            ' The server's message is therefore at index 0, not at index 1 as in the methods that
            ' return a DataTable.
            Dim results() As Object = Me.Invoke("LeaseDelete", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is ByVal here because the reply
        ''' cannot be written back until EndLeaseDelete runs. The callback fires on completion; the
        ''' reply can then be read only by passing the returned IAsyncResult to EndLeaseDelete, and
        ''' asyncState is carried through unchanged for the caller.
        ''' </summary>
        Public Function BeginLeaseDelete(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseDelete", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the service surfaces here as an exception, not in BeginLeaseDelete, so
        ''' error handling belongs around this call.
        ''' </summary>
        Public Sub EndLeaseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same shape as LeaseDelete, but the lease file identifier is a Long and is serialized as
        ''' a 64-bit value. Invoke pairs the array items with this method's parameters by position,
        ''' so the array order must match the signature exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseFileDelete(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("LeaseFileDelete", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName})
            ' Only strMessage is ByRef, so it is the single item in the reply array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors LeaseFileDelete with every argument ByVal; the server's message is available
        ''' only through EndLeaseFileDelete.
        ''' </summary>
        Public Function BeginLeaseFileDelete(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseFileDelete", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, the same index the blocking call uses.
        ''' </summary>
        Public Sub EndLeaseFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Two parameters are ByRef, intLeaseSKUID and strMessage, so both are sent and both come
        ''' back. Whatever ID the caller passes is overwritten with the value the server returns.
        ''' The rates are Decimal, and the country and year values are plain Integers, sent without
        ''' change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseSKUSave(ByVal strAccessCode As String, ByRef intLeaseSKUID As Integer, ByVal intLeaseID As Integer, ByVal intSKUID As Integer, ByVal intEAUQty As Integer, ByVal decrate As Decimal, ByVal decDestinationRate As Decimal, ByVal decExtHireRate As Decimal, ByVal intCountryFrom As Integer, ByVal intCountryTo As Integer, ByVal intYear As Integer, ByVal strPurchaseOrder As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' Fifteen arguments in signature order. Adding or moving a parameter means updating
            ' the signature, this array, the array in BeginLeaseSKUSave and the result indices
            ' together.
            Dim results() As Object = Me.Invoke("LeaseSKUSave", New Object() {strAccessCode, intLeaseSKUID, intLeaseID, intSKUID, intEAUQty, decrate, decDestinationRate, decExtHireRate, intCountryFrom, intCountryTo, intYear, strPurchaseOrder, strUsername, strMessage, strModuleName})
            ' For a Sub the reply has one slot per ByRef parameter, in signature order. results(0)
            ' is intLeaseSKUID and results(1) is strMessage, even though strMessage comes twelve
            ' parameters later. If the ID slot is empty, CType gives 0.
            intLeaseSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Every parameter is ByVal here, including the ID and the message. The ID assigned by the
        ''' server is available only through EndLeaseSKUSave.
        ''' </summary>
        Public Function BeginLeaseSKUSave(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByVal intLeaseID As Integer, ByVal intSKUID As Integer, ByVal intEAUQty As Integer, ByVal decrate As Decimal, ByVal decDestinationRate As Decimal, ByVal decExtHireRate As Decimal, ByVal intCountryFrom As Integer, ByVal intCountryTo As Integer, ByVal intYear As Integer, ByVal strPurchaseOrder As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUSave", New Object() {strAccessCode, intLeaseSKUID, intLeaseID, intSKUID, intEAUQty, decrate, decDestinationRate, decExtHireRate, intCountryFrom, intCountryTo, intYear, strPurchaseOrder, strUsername, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same two values as the blocking call from the same indices. Keep the two
        ''' methods in step if the service's ByRef parameters change.
        ''' </summary>
        Public Sub EndLeaseSKUSave(ByVal asyncResult As System.IAsyncResult, ByRef intLeaseSKUID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intLeaseSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Unlike LeaseDelete and LeaseFileDelete, this identifier is an Integer. A Long ID passed
        ''' here narrows implicitly under Option Strict Off and throws OverflowException above
        ''' Integer.MaxValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseSKUDelete(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("LeaseSKUDelete", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName})
            ' The message is the only ByRef value, so it sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete asynchronously; the message passed in is sent but is not updated.
        ''' </summary>
        Public Function BeginLeaseSKUDelete(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUDelete", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginLeaseSKUDelete request and rethrows any failure from it.
        ''' </summary>
        Public Sub EndLeaseSKUDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable for one lease SKU ID. Because the return value takes results(0), the
        ''' message moves to results(1). If the reply carries a null table, Nothing is returned, so
        ''' callers must check it before reading rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseSKUDetail(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseSKUDetail", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName})
            ' The message is read before the table is returned; the order of these two casts does
            ' not affect the result.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the detail lookup without blocking; the table arrives only through
        ''' EndLeaseSKUDetail.
        ''' </summary>
        Public Function BeginLeaseSKUDetail(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUDetail", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same result layout as LeaseSKUDetail: table at 0, message at 1.
        ''' </summary>
        Public Function EndLeaseSKUDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists shipments for a lease. The lease ID is an Integer here, while LeaseDelete takes
        ''' the lease ID as a Long. Values above Integer.MaxValue cannot be passed to this
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseShipmentsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseShipmentsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName})
            ' The table is at index 0 and the message at index 1, as in every DataTable-returning
            ' call in this class.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the shipments query asynchronously; the same Integer lease ID limit applies.
        ''' </summary>
        Public Function BeginLeaseShipmentsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseShipmentsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the shipments table and message from the completed request.
        ''' </summary>
        Public Function EndLeaseShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists orders for a lease and has the same parameter shape and result layout as
        ''' LeaseShipmentsList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseOrdersList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseOrdersList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName})
            ' Index 1 holds the message because index 0 is taken by the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the orders query without blocking.
        ''' </summary>
        Public Function BeginLeaseOrdersList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseOrdersList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginLeaseOrdersList; faults from the service are rethrown here.
        ''' </summary>
        Public Function EndLeaseOrdersList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted stock-by-location query. intStartRec and intEndRec bound the
        ''' record window. The filter strings, sort column and direction, date range type and string
        ''' dates are sent as-is, so their format is whatever the server accepts. intTotalRecCount,
        ''' intTotalPageCount and strMessage are ByRef. intSKUID comes after strMessage but is
        ''' ByVal, so it is only sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUByLocationGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_Company As String, ByVal filter_Location As String, ByVal filter_Inbound As String, ByVal filter_OnHand As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal intSKUID As Integer, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twenty arguments in signature order, including the three ByRef values, whose current
            ' contents are also sent.
            Dim results() As Object = Me.Invoke("SKUByLocationGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_Company, filter_Location, filter_Inbound, filter_OnHand, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, intSKUID, strModuleName, strUserName})
            ' Reply layout: results(0) is the DataTable, then the ByRef values in order. So
            ' results(1) is the total record count, results(2) the page count and results(3) the
            ' message. intSKUID takes no slot because it is ByVal.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes all twenty values ByVal. The record and page totals reach the caller only through
        ''' EndSKUByLocationGridView.
        ''' </summary>
        Public Function BeginSKUByLocationGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_Company As String, ByVal filter_Location As String, ByVal filter_Inbound As String, ByVal filter_OnHand As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal intSKUID As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUByLocationGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_Company, filter_Location, filter_Inbound, filter_OnHand, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, intSKUID, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same four-slot layout as the blocking call. If the service adds a ByRef
        ''' parameter before strMessage, indices 1 to 3 shift and must be updated here too.
        ''' </summary>
        Public Function EndSKUByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged invoice query with a numeric status filter, a free-form dynamic filter string,
        ''' sorting and a preferred location ID sent as a Long. Only intTotalRecCount and strMessage
        ''' come back. Unlike SKUByLocationGridView, no page count is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("InvoiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef values, results(1) is the record count and results(2) the message. A
            ' missing count becomes 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the invoice query; the record count passed in is sent but is not updated until
        ''' EndInvoiceGridView.
        ''' </summary>
        Public Function BeginInvoiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count from index 1 and the message from index 2, matching InvoiceGridView.
        ''' </summary>
        Public Function EndInvoiceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends no ID or filter, only the access code, message, module, page name and user name.
        ''' The result is a table at index 0 and a message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' A failure reported only through strMessage still returns whatever table the server
            ' sent, possibly Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the lease list request without blocking.
        ''' </summary>
        Public Function BeginLeaseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginLeaseList and returns the table it produced.
        ''' </summary>
        Public Function EndLeaseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same parameter set as LeaseList, sent to the RMAReasonList operation. The
        ''' operation name appears in both the attribute and the Invoke literal, and the two must
        ''' match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMAReasonList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RMAReasonList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because index 0 holds the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the RMA reason query asynchronously.
        ''' </summary>
        Public Function BeginRMAReasonList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMAReasonList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginRMAReasonList; any exception from the call surfaces here.
        ''' </summary>
        Public Function EndRMAReasonList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Identical in shape to RMAReasonList but targets the RMACauseList operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMACauseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RMACauseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message and index 0 the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the RMA cause query asynchronously.
        ''' </summary>
        Public Function BeginRMACauseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMACauseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the RMA cause table and message from the completed request.
        ''' </summary>
        Public Function EndRMACauseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Ticket category list for the customer variant. The customer, supplier and internal
        ''' variants differ only in the operation name they invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesCustomerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesCustomerList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketCategoriesCustomerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1, after the table slot.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the customer ticket-category request without blocking.
        ''' </summary>
        Public Function BeginTicketCategoriesCustomerList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCategoriesCustomerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginTicketCategoriesCustomerList and returns its table.
        ''' </summary>
        Public Function EndTicketCategoriesCustomerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Supplier ticket category list, with the same parameters and reply layout as the customer
        ''' variant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesSupplierList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesSupplierList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TicketCategoriesSupplierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message because the table occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the supplier ticket-category request asynchronously.
        ''' </summary>
        Public Function BeginTicketCategoriesSupplierList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketCategoriesSupplierList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginTicketCategoriesSupplierList; a fault from the service is rethrown here.
        ''' </summary>
        Public Function EndTicketCategoriesSupplierList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Internal ticket category list, called synchronously, with the same five parameters and
        ''' two-slot reply as the other category lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCategoriesInternalList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketCategoriesInternalList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Blocks until the service replies. A SOAP fault or transport error is raised as an
            ' exception before strMessage is assigned.
            Dim results() As Object = Me.Invoke("TicketCategoriesInternalList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

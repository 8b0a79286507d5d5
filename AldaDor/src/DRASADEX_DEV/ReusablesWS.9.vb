' Client-side SOAP proxy methods that call a remote web service for trailer shipment line items
' and a set of wave logistics operations, returning DataTable results or status text. Each
' operation comes in up to three forms: a blocking call through Invoke, a Begin method that starts
' the same request through BeginInvoke, and an End method that takes Begin's IAsyncResult and
' unpacks the reply through EndInvoke. A reply arrives as an object array: slot 0 holds a
' function's return value, and the ByRef parameters follow in declaration order. Subs have no
' return slot, so their first ByRef value sits at slot 0. Every operation sends an access code,
' module, page and user name, and passes a message string back through a ByRef parameter.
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
        ''' Requests one page of line items for a trailer shipment. Under the document/literal
        ''' wrapped binding, the parameter names become the XML element names of the request, so
        ''' renaming a parameter changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQTrailerShipmentLineItemGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQTrailerShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their current values travel in the
            ' request as well as coming back. The array order must match the declared parameter
            ' order, because Invoke maps values by position.
            Dim results() As Object = Me.Invoke("RRPDBQTrailerShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout here is {table, count, message}. The count sits in slot 1 because
            ' the DataTable takes slot 0. A Nothing in that slot converts to 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count because strMessage is declared after intTotalRecCount.
            ' Reordering those two parameters would shift these indexes.
            strMessage = CType(results(2),String)
            ' CType on a reference type throws InvalidCastException if slot 0 holds anything other
            ' than a DataTable. A Nothing reply passes through as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The ByRef parameters become ByVal here because
        ''' their returned values can only be read later, in
        ''' EndRRPDBQTrailerShipmentLineItemGridView. callback runs when the reply is ready, and
        ''' asyncState comes back on the IAsyncResult.
        ''' </summary>
        Public Function BeginRRPDBQTrailerShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the synchronous call exactly, since both send the same
            ' SOAP operation.
            Return Me.BeginInvoke("RRPDBQTrailerShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call. EndInvoke waits if the reply has
        ''' not arrived and rethrows any fault raised by the request.
        ''' </summary>
        Public Function EndRRPDBQTrailerShipmentLineItemGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index layout matches the synchronous version: slot 1 holds the count and slot 2
            ' the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches a warehouse list. The only inputs are the access code and the caller
        ''' identification fields; no filter or paging values are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsWarehouseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsWarehouseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage goes out with whatever value the caller holds, then is overwritten from
            ' the reply.
            Dim results() As Object = Me.Invoke("WaveLogisticsWarehouseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter, the reply is {table, message}, so the message is at slot
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of WaveLogisticsWarehouseList. strMessage is passed by value, and its
        ''' reply value comes back only through EndWaveLogisticsWarehouseList.
        ''' </summary>
        Public Function BeginWaveLogisticsWarehouseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsWarehouseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginWaveLogisticsWarehouseList. Passing one from
        ''' another operation would make the casts below read a different reply layout.
        ''' </summary>
        Public Function EndWaveLogisticsWarehouseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: slot 0 holds the table and slot 1 the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches a supply list with the same shape as WaveLogisticsWarehouseList: no filters, one
        ''' DataTable and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsSupplyList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsSupplyList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must match the SOAP action name in the attribute above,
            ' since Invoke looks the method up by this name.
            Dim results() As Object = Me.Invoke("WaveLogisticsSupplyList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message sits at slot 1 after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the supply list request asynchronously. Read the results with
        ''' EndWaveLogisticsSupplyList using the returned IAsyncResult.
        ''' </summary>
        Public Function BeginWaveLogisticsSupplyList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsSupplyList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the asynchronous supply list reply. If the call failed, EndInvoke throws here
        ''' rather than in the Begin method.
        ''' </summary>
        Public Function EndWaveLogisticsSupplyList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message, and slot 0 is cast to DataTable on the next line.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches a demand list. It has the same parameter and reply shape as the supply and
        ''' warehouse lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsDemandList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsDemandList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument array holds five values in declaration order, strMessage included.
            Dim results() As Object = Me.Invoke("WaveLogisticsDemandList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {table, message}, so the message is read from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of WaveLogisticsDemandList. The callback and asyncState are handed to
        ''' BeginInvoke and never inspected here.
        ''' </summary>
        Public Function BeginWaveLogisticsDemandList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsDemandList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the demand list call. It blocks until the reply arrives if that has not
        ''' happened yet.
        ''' </summary>
        Public Function EndWaveLogisticsDemandList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot reply as the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a result table for one warehouse. lngWarehouseID is sent as a Long, and no range
        ''' check happens on the client side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsResults", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsResults(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The warehouse ID sits second in the array, matching its position in the signature.
            Dim results() As Object = Me.Invoke("WaveLogisticsResults", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The warehouse ID is ByVal and does not come back, so the reply is still {table,
            ' message}.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of WaveLogisticsResults. The same warehouse ID must be sent here as
        ''' would be sent to the blocking call.
        ''' </summary>
        Public Function BeginWaveLogisticsResults(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsResults", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the results table and the message from a finished BeginWaveLogisticsResults call.
        ''' </summary>
        Public Function EndWaveLogisticsResults(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at slot 1, and the table is cast from slot 0 below.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a destination map table for one warehouse. Its inputs and reply shape match
        ''' WaveLogisticsResults; only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsDestinationMap", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsDestinationMap(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The values sent are the access code, warehouse ID, message, then the three caller
            ' identification fields, in that order.
            Dim results() As Object = Me.Invoke("WaveLogisticsDestinationMap", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply's second slot carries the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the destination map request asynchronously. The IAsyncResult it returns is what
        ''' EndWaveLogisticsDestinationMap needs.
        ''' </summary>
        Public Function BeginWaveLogisticsDestinationMap(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsDestinationMap", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the destination map call. A SOAP fault from the server surfaces as an exception
        ''' from EndInvoke here.
        ''' </summary>
        Public Function EndWaveLogisticsDestinationMap(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same two-slot layout as the blocking form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A variant of WaveLogisticsDestinationMap that also sends strType as free text; the
        ''' client performs no check on its value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsDestinationMapByShipmentType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsDestinationMapByShipmentType(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strType goes between the warehouse ID and the message, matching the signature order
            ' that the wrapped request uses.
            Dim results() As Object = Me.Invoke("WaveLogisticsDestinationMapByShipmentType", New Object() {strAccessCode, lngWarehouseID, strType, strMessage, strModuleName, strPageName, strUserName})
            ' strType is ByVal, so the message is still at slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the shipment-type destination map. Like the blocking form, it
        ''' takes strType as a plain string.
        ''' </summary>
        Public Function BeginWaveLogisticsDestinationMapByShipmentType(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsDestinationMapByShipmentType", New Object() {strAccessCode, lngWarehouseID, strType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the shipment-type destination map call and returns its table.
        ''' </summary>
        Public Function EndWaveLogisticsDestinationMapByShipmentType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message, as in the synchronous call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches a table with only the access code and caller identification fields as inputs,
        ''' the same request shape as the list operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsBOL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsBOL(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five-value argument array is the same shape as the list calls; only the
            ' operation name differs.
            Dim results() As Object = Me.Invoke("WaveLogisticsBOL", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {table, message}.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of WaveLogisticsBOL. Results come back through EndWaveLogisticsBOL.
        ''' </summary>
        Public Function BeginWaveLogisticsBOL(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsBOL", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginWaveLogisticsBOL and unpacks the table and message.
        ''' </summary>
        Public Function EndWaveLogisticsBOL(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at slot 1 after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends one SKU, a quantity and a location ID, and receives a DataTable back. The quantity
        ''' travels as a string, so no numeric parsing or validation happens in this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsInventoryImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsInventoryImport(ByVal strAccessCode As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The SKU and quantity come before the location ID here. Swapping them would still
            ' compile, because both are strings, but the request would carry the values under the
            ' wrong elements.
            Dim results() As Object = Me.Invoke("WaveLogisticsInventoryImport", New Object() {strAccessCode, strSKU, strQuantity, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The three input values are ByVal, so only the message follows the table in the
            ' reply.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the inventory import asynchronously with the same SKU, quantity and location
        ''' arguments as the blocking call.
        ''' </summary>
        Public Function BeginWaveLogisticsInventoryImport(ByVal strAccessCode As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsInventoryImport", New Object() {strAccessCode, strSKU, strQuantity, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the inventory import call and returns the table the service sent.
        ''' </summary>
        Public Function EndWaveLogisticsInventoryImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at slot 1, and the table is cast from slot 0 below.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value that sends a location ID. The only data it gets back is the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsClearInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveLogisticsClearInventory(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The reply array for a Sub has no return slot, so it holds just the ByRef values.
            Dim results() As Object = Me.Invoke("WaveLogisticsClearInventory", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at slot 0 here, not 1, because there is no returned table ahead of
            ' it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of WaveLogisticsClearInventory. Read its message through
        ''' EndWaveLogisticsClearInventory.
        ''' </summary>
        Public Function BeginWaveLogisticsClearInventory(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsClearInventory", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the clear-inventory call. It returns nothing itself, and a failure shows up as
        ''' an exception from EndInvoke.
        ''' </summary>
        Public Sub EndWaveLogisticsClearInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message, because this operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged grid query for one warehouse. Its start and end record, filter and sort
        ''' arguments mirror RRPDBQTrailerShipmentLineItemGridView, and all of them are sent
        ''' unchanged without client-side checks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsInputGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsInputGrid(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are both ByRef, so their current values are included
            ' in the request.
            Dim results() As Object = Me.Invoke("WaveLogisticsInputGrid", New Object() {strAccessCode, lngWarehouseID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {table, count, message}, so the count is at slot 1. A Nothing there
            ' converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count at slot 2, matching the parameter order.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the grid request asynchronously. The count and message go out by value, and their
        ''' returned values come only from EndWaveLogisticsInputGrid.
        ''' </summary>
        Public Function BeginWaveLogisticsInputGrid(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsInputGrid", New Object() {strAccessCode, lngWarehouseID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginWaveLogisticsInputGrid and fills both ByRef outputs
        ''' before returning the table.
        ''' </summary>
        Public Function EndWaveLogisticsInputGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same three-slot layout as the blocking call: slot 1 holds the count and slot 2
            ' the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub that sends an order ID under the reject operation. Only the message comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsOrderReject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveLogisticsOrderReject(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The order ID sits second in the array, between the access code and the message.
            Dim results() As Object = Me.Invoke("WaveLogisticsOrderReject", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' There is no return value, so the message occupies slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of WaveLogisticsOrderReject. Its result must be collected with
        ''' EndWaveLogisticsOrderReject.
        ''' </summary>
        Public Function BeginWaveLogisticsOrderReject(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsOrderReject", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the reject call and copies the returned message into strMessage.
        ''' </summary>
        Public Sub EndWaveLogisticsOrderReject(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single ByRef value is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The same request shape as WaveLogisticsOrderReject, but under the ignore operation name.
        ''' The same order ID type is sent, and only the message returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsOrderIgnore", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveLogisticsOrderIgnore(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only the operation name separates this request from the reject call, so a wrong
            ' string here would silently run the other operation.
            Dim results() As Object = Me.Invoke("WaveLogisticsOrderIgnore", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at slot 0, because a Sub reply has no return slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of WaveLogisticsOrderIgnore.
        ''' </summary>
        Public Function BeginWaveLogisticsOrderIgnore(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsOrderIgnore", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the ignore call and reads the message from the reply.
        ''' </summary>
        Public Sub EndWaveLogisticsOrderIgnore(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A Sub that sends both a warehouse ID and a supply ID, in that order. The only output is
        ''' the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsReProcess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveLogisticsReProcess(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngSupplyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Both IDs are Long values placed before the message in the argument array.
            Dim results() As Object = Me.Invoke("WaveLogisticsReProcess", New Object() {strAccessCode, lngWarehouseID, lngSupplyID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at slot 0, since nothing is returned ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of WaveLogisticsReProcess, taking the same two IDs.
        ''' </summary>
        Public Function BeginWaveLogisticsReProcess(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngSupplyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsReProcess", New Object() {strAccessCode, lngWarehouseID, lngSupplyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the reprocess call. Any server fault is raised here.
        ''' </summary>
        Public Sub EndWaveLogisticsReProcess(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single ByRef message is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A Sub that sends one warehouse ID. Its only output is the message string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsAssignToCMC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveLogisticsAssignToCMC(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The argument array is the access code, the warehouse ID, the message, then the
            ' caller identification fields.
            Dim results() As Object = Me.Invoke("WaveLogisticsAssignToCMC", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub reply carries the message at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the assign request without blocking. The returned IAsyncResult is what EndInvoke
        ''' on this proxy needs to collect the reply and any fault.
        ''' </summary>
        Public Function BeginWaveLogisticsAssignToCMC(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent by value here, and its returned value is only available from the
            ' completed reply.
            Return Me.BeginInvoke("WaveLogisticsAssignToCMC", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

' Wraps a set of remote SOAP operations as typed VB methods on a client proxy class that inherits
' SoapHttpClientProtocol. Each operation has a blocking method that calls Invoke, plus a Begin/End
' pair that starts the same call with BeginInvoke and finishes it with EndInvoke. Every response
' is an object array: slot 0 holds the DataTable result, or the first out value for the Sub
' operations, and the later slots hold the ByRef values in the order they are declared, which each
' method copies back to the caller. Request arrays must list the arguments in the exact order of
' the synchronous method's parameters, because the framework serializes them by position against
' that signature. Most operations take an access code, a record window, a location ID, a filter
' and a sort, and return a total count and a message.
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
        ''' Completes an asynchronous LocationContracts call. The asyncResult must be the handle
        ''' returned by the matching Begin call on this same proxy instance. If the remote call
        ''' failed, EndInvoke rethrows the failure here rather than in the Begin call.
        ''' </summary>
        Public Function EndLocationContracts(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the response arrives if it has not arrived yet. The array layout is the
            ' return value first, then the out values in declaration order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the count because it is the first ByRef parameter in this operation's
            ' signature. With Option Strict Off, CType of a Nothing slot gives 0 rather than an
            ' error.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read last so that both ByRef outputs are already set if the caller
            ' inspects them after an exception in this cast.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces on this attribute must match
        ''' what the service publishes. Wrapped literal style puts each parameter inside one element
        ''' named after the operation, with the element names taken from the parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSupplyPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSupplyPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ByRef parameters are also sent in the request, so whatever values intTotalRecCount
            ' and strMessage hold before the call go to the service. The method name string must
            ' match this method's own name, because the framework uses it to look up the
            ' serialization metadata taken from the attribute above.
            Dim results() As Object = Me.Invoke("LocationSupplyPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' Overwrites the caller's variable with the service's count. For example, a caller
            ' passing 0 gets back whatever total the response holds, regardless of the
            ' intStartRec/intEndRec window requested.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are ByVal here because the results can only be read later through
        ''' EndLocationSupplyPlanning. The callback runs when the response arrives, and asyncState
        ''' is handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginLocationSupplyPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke reuses the metadata of the synchronous LocationSupplyPlanning, so this
            ' array must follow the same eleven-argument order as the blocking version.
            Return Me.BeginInvoke("LocationSupplyPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same slot layout as the blocking call: the table in slot 0, the count in slot 1, the
        ''' message in slot 2.
        ''' </summary>
        Public Function EndLocationSupplyPlanning(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape and output order as LocationSupplyPlanning: the count is declared
        ''' before the message, so the count comes back in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDemandPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDemandPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The eleven values are sent positionally. Reordering this array without reordering
            ' the method signature would serialize values under the wrong element names.
            Dim results() As Object = Me.Invoke("LocationDemandPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationDemandPlanning without blocking. Pair each call with exactly one
        ''' EndLocationDemandPlanning that takes the returned IAsyncResult.
        ''' </summary>
        Public Function BeginLocationDemandPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationDemandPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the outputs in the same order the blocking LocationDemandPlanning uses: count,
        ''' then message, then the table.
        ''' </summary>
        Public Function EndLocationDemandPlanning(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the planning operations, this one declares strMessage before intTotalRecCount.
        ''' That changes both the request order and the response slots, so callers must pass the
        ''' message argument first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDevices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDevices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array mirrors the signature order: message at position 7, count at
            ' position 8.
            Dim results() As Object = Me.Invoke("LocationDevices", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName})
            ' Slot 1 is the message here, not the count, because the message is the first ByRef
            ' parameter. Copying the count handling from the other operations would cast a string
            ' to Integer.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByVal message and count follow the same swapped order as the blocking
        ''' LocationDevices, since BeginInvoke maps them by position onto that signature.
        ''' </summary>
        Public Function BeginLocationDevices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationDevices", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End signature also lists the message before the count, matching slots 1 and 2 of the
        ''' response.
        ''' </summary>
        Public Function EndLocationDevices(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Follows the common layout: location ID before the filter, and the count before the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDockdoors", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDockdoors(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Positional request for LocationDockdoors. The sort column and direction are passed
            ' through unchanged, and nothing here validates them.
            Dim results() As Object = Me.Invoke("LocationDockdoors", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for LocationDockdoors. The count and message values sent are whatever
        ''' the caller supplies, as in the blocking form.
        ''' </summary>
        Public Function BeginLocationDockdoors(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationDockdoors", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 holds the count and slot 2 holds the message, as in the blocking
        ''' LocationDockdoors.
        ''' </summary>
        Public Function EndLocationDockdoors(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The filter comes before the location ID in this signature, the reverse of the
        ''' neighbouring operations. Callers switching between these methods must swap those two
        ''' arguments, or the Long and String positions will not line up.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationInvoices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationInvoices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array keeps the filter-then-location order so each value is serialized
            ' under its own parameter name.
            Dim results() As Object = Me.Invoke("LocationInvoices", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument order matches the blocking LocationInvoices, including the filter before
        ''' the location ID.
        ''' </summary>
        Public Function BeginLocationInvoices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationInvoices", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The output order is the usual one: count in slot 1, message in slot 2.
        ''' </summary>
        Public Function EndLocationInvoices(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no record window, filter or sort, and returns only a table and a message. Only
        ''' five values travel in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationLocationRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationLocationRole(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is the only ByRef parameter, so the response array has exactly two slots.
            Dim results() As Object = Me.Invoke("LocationLocationRole", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' Slot 1 is the message. There is no count slot to read for this operation.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationLocationRole. The message is sent as given even though its
        ''' returned value only appears in EndLocationLocationRole.
        ''' </summary>
        Public Function BeginLocationLocationRole(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationLocationRole", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and fills strMessage from slot 1. There is no count parameter because
        ''' the operation does not produce one.
        ''' </summary>
        Public Function EndLocationLocationRole(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like LocationDevices, this operation declares the message before the count, so its
        ''' outputs come back in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationLoops", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationLoops(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request order: filter, sort column, sort direction, then message and count.
            Dim results() As Object = Me.Invoke("LocationLoops", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName})
            ' The message is read from slot 1 and the count from slot 2, the reverse of most
            ' operations in this class.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The arguments must match the blocking LocationLoops order, with the message before the
        ''' count.
        ''' </summary>
        Public Function BeginLocationLoops(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationLoops", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End parameters are ordered message then count to mirror the response slots.
        ''' </summary>
        Public Function EndLocationLoops(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same layout as the planning operations: location ID, filter, sort, then the count before
        ''' the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The eleven-value request for LocationOrders. The record window bounds are sent
            ' as-is.
            Dim results() As Object = Me.Invoke("LocationOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationOrders on a background request. Results are available only through
        ''' EndLocationOrders.
        ''' </summary>
        Public Function BeginLocationOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 holds the count and slot 2 holds the message.
        ''' </summary>
        Public Function EndLocationOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as LocationOrders, with the count declared before the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationPurchaseOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Positional request for LocationPurchaseOrders. The ByRef values go out with whatever
            ' the caller's variables hold.
            Dim results() As Object = Me.Invoke("LocationPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument order matches the blocking LocationPurchaseOrders so that BeginInvoke
        ''' serializes each value under the right name.
        ''' </summary>
        Public Function BeginLocationPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count, then the message, then returns the table.
        ''' </summary>
        Public Function EndLocationPurchaseOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Differs from the location operations: it takes a status filter ID and a preferred
        ''' location ID after the sort, adds a page name, and sends thirteen values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The preferred location sits at position 7, before the ByRef count and message, so
            ' the outputs still land in slots 1 and 2.
            Dim results() As Object = Me.Invoke("PurchaseOrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form carries the same thirteen values in the same order, followed by
        ''' the callback and state.
        ''' </summary>
        Public Function BeginPurchaseOrderGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 is the count and slot 2 is the message, as in the blocking PurchaseOrderGridView.
        ''' </summary>
        Public Function EndPurchaseOrderGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value, so the response array starts directly with the out values.
        ''' It sends a flag type, a barcode, a location and a device along with the caller details.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Flag", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Flag(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The caller's current strMessage is included in the request because it is a ByRef
            ' parameter.
            Dim results() As Object = Me.Invoke("Flag", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is the message here, because a Sub has no return value occupying the first
            ' slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous Flag returns an IAsyncResult even though the blocking form is a Sub.
        ''' The outcome is read with EndFlag.
        ''' </summary>
        Public Function BeginFlag(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Flag", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes an asynchronous Flag and copies the message from slot 0. Any fault from the
        ''' call is rethrown here.
        ''' </summary>
        Public Sub EndFlag(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Extends Flag with a SKU ID and a quantity placed between the barcode and the location,
        ''' for eleven request values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The SKU and quantity must stay at positions 3 and 4 to match the signature, since
            ' the values are serialized by position.
            Dim results() As Object = Me.Invoke("FlagWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' As in Flag, slot 0 holds the message because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for FlagWithNS, with the same eleven values in the same order.
        ''' </summary>
        Public Function BeginFlagWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single out value, the message, from slot 0 of the completed call.
        ''' </summary>
        Public Sub EndFlagWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class

End Namespace

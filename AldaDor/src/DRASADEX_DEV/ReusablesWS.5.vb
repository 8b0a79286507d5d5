' Client-side SOAP proxy methods for a set of remote operations: some return paged DataTables,
' some load or calculate order data, and some record trailer loads, all through the
' SoapHttpClientProtocol base class. Each operation has a blocking form that calls Invoke, and
' most also have a Begin/End pair over BeginInvoke and EndInvoke. The IAsyncResult from a Begin
' method must later be passed to the End method of the same operation. Every form packs its
' arguments into an object array in declaration order and unpacks the returned array into the
' return value and the ByRef message or count. The Begin forms take those in/out values ByVal,
' because their updated values only come back through the End call.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQWorkloadGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQWorkloadGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' equal to the enclosing method's name. The array must follow the declared parameter
            ' order, because the serializer matches its elements by position. The current values
            ' of intTotalRecCount and strMessage are sent as well, since ByRef makes them in/out
            ' parameters. The call blocks until the response arrives. A SOAP fault surfaces as an
            ' exception here, before the next lines run, so the caller's ByRef variables keep
            ' their old values.
            Dim results() As Object = Me.Invoke("RRPDBQWorkloadGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The returned array holds the function result first and then the ByRef values in
            ' declaration order, {table, count, message}, so index 1 is the total record count. If
            ' that element is Nothing, CType to Integer yields 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 carries the message. A Nothing element stays Nothing after CType to String.
            strMessage = CType(results(2),String)
            ' The table is converted last, after both ByRef outputs are assigned, so callers still
            ' receive the count and message when the returned table is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQWorkloadGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The callback, if one is given, runs when
            ' the response arrives, and asyncState reaches it through the IAsyncResult. The ByVal
            ' count and message are only request values; their results come back through
            ' EndRRPDBQWorkloadGridView.
            Return Me.BeginInvoke("RRPDBQWorkloadGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQWorkloadGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call started by the matching Begin method, returns the same
            ' array shape as Invoke, and rethrows any fault from that request. An IAsyncResult
            ' from an operation with a shorter result, such as BeginRRPDBQRunWaveAlgorithm with
            ' its single element, would make results(1) throw IndexOutOfRangeException.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking form: index 1 is the count, index 2 the message, index 0
            ' the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' A Nothing table converts to Nothing, so callers must check it before binding or
            ' reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAlertsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQAlertsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same eleven-argument layout as RRPDBQWorkloadGridView, with only the operation name
            ' changed. The window bounds and the filter and sort strings are passed through
            ' unchanged, and this code neither validates nor orders them.
            Dim results() As Object = Me.Invoke("RRPDBQAlertsGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The result array is again {table, count, message}, so the count comes from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned after the ByRef values are set, as in the other grid-view
            ' calls.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQAlertsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match RRPDBQAlertsGridView exactly, because BeginInvoke reads
            ' the SOAP attribute from that synchronous method.
            Return Me.BeginInvoke("RRPDBQAlertsGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQAlertsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginRRPDBQAlertsGridView; EndInvoke blocks until
            ' that call completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the count, index 2 the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is index 0, the slot for the function's return value.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQLoadOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQLoadOrders(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngSupplyID As Long, ByVal lngDemandID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' A Sub has no return value, so the response array starts with the ByRef values.
            ' strMessage is the only ByRef parameter, so it sits at index 0. The three Long
            ' identifiers go out as 64-bit values that match their declared types.
            Dim results() As Object = Me.Invoke("RRPDBQLoadOrders", New Object() {strAccessCode, lngWarehouseID, lngSupplyID, lngDemandID, strMessage, strModuleName, strPageName, strUsername})
            ' If Invoke throws, this line never runs and strMessage keeps the value the caller
            ' passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQLoadOrders(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngSupplyID As Long, ByVal lngDemandID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The strMessage passed here is only the request value; the reply text is read by
            ' EndRRPDBQLoadOrders.
            Return Me.BeginInvoke("RRPDBQLoadOrders", New Object() {strAccessCode, lngWarehouseID, lngSupplyID, lngDemandID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRRPDBQLoadOrders(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the load request finishes, then returns a one-element array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the only element, because this operation has no return value and one
            ' ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQOpenOrdersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQOpenOrdersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same grid-view pattern and argument order as RRPDBQWorkloadGridView, sent under the
            ' RRPDBQOpenOrdersGridView operation name.
            Dim results() As Object = Me.Invoke("RRPDBQOpenOrdersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count sits at index 1, right after the table.
            intTotalRecCount = CType(results(1),Integer)
            ' The message sits at index 2.
            strMessage = CType(results(2),String)
            ' Index 0 holds the table. It is converted only after the ByRef values are assigned,
            ' so they are set even when the table is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQOpenOrdersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Passes the same eleven values as the blocking form; the result is collected by
            ' EndRRPDBQOpenOrdersGridView.
            Return Me.BeginInvoke("RRPDBQOpenOrdersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQOpenOrdersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the open-orders request and returns {table, count, message}.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQCalculateLinearFeet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQCalculateLinearFeet(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal lngLinearFeet As Double, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngLinearFeet is declared Double, so a value such as 12.5 is sent as 12.5 and not
            ' rounded. The order ID is a Long.
            Dim results() As Object = Me.Invoke("RRPDBQCalculateLinearFeet", New Object() {strAccessCode, lngRRPDBQOpenOrderID, lngLinearFeet, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef value, so it is index 0 of the response array.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQCalculateLinearFeet(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal lngLinearFeet As Double, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Seven request values, in the same order as the blocking form, followed by the
            ' callback and state.
            Return Me.BeginInvoke("RRPDBQCalculateLinearFeet", New Object() {strAccessCode, lngRRPDBQOpenOrderID, lngLinearFeet, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRRPDBQCalculateLinearFeet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke must get the IAsyncResult from BeginRRPDBQCalculateLinearFeet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the reply message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQRunWaveAlgorithm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQRunWaveAlgorithm(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Besides strMessage, only the access code and the three caller-context strings are
            ' sent, so this client passes the operation no other input.
            Dim results() As Object = Me.Invoke("RRPDBQRunWaveAlgorithm", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The reply message is index 0. A fault throws before this line and leaves strMessage
            ' unchanged.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQRunWaveAlgorithm(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the operation without blocking. The reply arrives through
            ' EndRRPDBQRunWaveAlgorithm.
            Return Me.BeginInvoke("RRPDBQRunWaveAlgorithm", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRRPDBQRunWaveAlgorithm(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the call and returns a one-element array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAddToTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQAddToTrailersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngWarehouseID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngWarehouseID sits between sortdir and intTotalRecCount. The array must keep it
            ' there, because moving it would shift every later element onto the wrong parameter.
            ' The result is still {table, count, message}, since the warehouse ID is ByVal and is
            ' not returned.
            Dim results() As Object = Me.Invoke("RRPDBQAddToTrailersList", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngWarehouseID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is index 2.
            strMessage = CType(results(2),String)
            ' The table is index 0 and is returned after both ByRef values are assigned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQAddToTrailersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngWarehouseID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Twelve request values, with the warehouse ID in seventh position as in the blocking
            ' form.
            Return Me.BeginInvoke("RRPDBQAddToTrailersList", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngWarehouseID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQAddToTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the call started by BeginRRPDBQAddToTrailersList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1 and the message from index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAddToCMCTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQAddToCMCTrailersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngWarehouseID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same twelve-argument layout as RRPDBQAddToTrailersList, sent under the
            ' RRPDBQAddToCMCTrailersList operation name.
            Dim results() As Object = Me.Invoke("RRPDBQAddToCMCTrailersList", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngWarehouseID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is index 1, after the table.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is index 2.
            strMessage = CType(results(2),String)
            ' The table is index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQAddToCMCTrailersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngWarehouseID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Its result must be read with EndRRPDBQAddToCMCTrailersList, which expects three
            ' result elements.
            Return Me.BeginInvoke("RRPDBQAddToCMCTrailersList", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngWarehouseID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQAddToCMCTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the request completes and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the count and index 2 the message, as in the blocking form.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is converted from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAddToTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQAddToTrailer(ByVal strAccessCode As String, ByVal lngRRPDBQApprovedTrailerID As Long, ByVal lngRRPDBQOpenOrderID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' There is no count parameter here, so the result array is {table, message} and the
            ' message moves to index 1. lngRRPDBQOpenOrderID is declared Integer in this
            ' operation, so values above 2,147,483,647 cannot be passed. UserName and strUserName
            ' are sent as two separate parameters.
            Dim results() As Object = Me.Invoke("RRPDBQAddToTrailer", New Object() {strAccessCode, lngRRPDBQApprovedTrailerID, lngRRPDBQOpenOrderID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message here, not index 2 as in the grid-view calls.
            strMessage = CType(results(1),String)
            ' The table is index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQAddToTrailer(ByVal strAccessCode As String, ByVal lngRRPDBQApprovedTrailerID As Long, ByVal lngRRPDBQOpenOrderID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByVal strMessage is the request value only; the reply is read by
            ' EndRRPDBQAddToTrailer.
            Return Me.BeginInvoke("RRPDBQAddToTrailer", New Object() {strAccessCode, lngRRPDBQApprovedTrailerID, lngRRPDBQOpenOrderID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQAddToTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Returns a two-element array, {table, message}.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is index 1.
            strMessage = CType(results(1),String)
            ' The table is index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAddToCMCTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQAddToCMCTrailer(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngRRPDBQOpenOrderID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same shape as RRPDBQAddToTrailer, except that the second value is
            ' lngRRPDBQTrailerShipmentID. The result array is {table, message}.
            Dim results() As Object = Me.Invoke("RRPDBQAddToCMCTrailer", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngRRPDBQOpenOrderID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1.
            strMessage = CType(results(1),String)
            ' The table is read from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQAddToCMCTrailer(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal lngRRPDBQOpenOrderID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eight request values, matching the blocking form's order.
            Return Me.BeginInvoke("RRPDBQAddToCMCTrailer", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, lngRRPDBQOpenOrderID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRRPDBQAddToCMCTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginRRPDBQAddToCMCTrailer, because this method
            ' reads index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the message.
            strMessage = CType(results(1),String)
            ' Index 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAddedTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQAddedTrailerLoads(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal lngRRPDBQApprovedTrailerID As Long, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strSequences As String, ByVal strSupplierIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends eighteen values in declared order. strSKUs, strQuantities, strSequences and
            ' strSupplierIDs each go out as a single string, and this code neither splits nor
            ' checks them.
            Dim results() As Object = Me.Invoke("RRPDBQAddedTrailerLoads", New Object() {strAccessCode, lngRRPDBQOpenOrderID, lngRRPDBQApprovedTrailerID, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strReportLink, strSKUs, strQuantities, strSequences, strSupplierIDs, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value and one ByRef parameter, the message is index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQAddedTrailerLoads(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal lngRRPDBQApprovedTrailerID As Long, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strSequences As String, ByVal strSupplierIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the eighteen-value request without blocking. The callback and asyncState are
            ' passed through to BeginInvoke.
            Return Me.BeginInvoke("RRPDBQAddedTrailerLoads", New Object() {strAccessCode, lngRRPDBQOpenOrderID, lngRRPDBQApprovedTrailerID, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strReportLink, strSKUs, strQuantities, strSequences, strSupplierIDs, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRRPDBQAddedTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the call started by BeginRRPDBQAddedTrailerLoads.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAddedCMCTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQAddedCMCTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends sixteen values. strMRPTrailerIDs goes as one string next to the single
            ' lngTrailerID, and dblNetWeight sits between lngLoadQuantity and dblVolumeUtil, so
            ' the array order must follow the declaration exactly.
            Dim results() As Object = Me.Invoke("RRPDBQAddedCMCTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            ' The only ByRef value, strMessage, is index 0 of the response.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQAddedCMCTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the operation asynchronously. Like the blocking form's, its response array
            ' holds only the message, at index 0.
            Return Me.BeginInvoke("RRPDBQAddedCMCTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

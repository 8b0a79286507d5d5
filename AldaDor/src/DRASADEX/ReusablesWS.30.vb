' Calls remote SOAP operations that each return a System.Data.DataTable, with paging, filter and
' sort arguments plus module, page and user names sent along with an access code. Every operation
' comes as a blocking method built on Invoke, and most also as a Begin/End pair built on
' BeginInvoke and EndInvoke. The server's reply arrives as an object array whose element 0 is the
' table and whose later elements are the ByRef values in declaration order. Those values are
' copied back into the caller's variables. An asynchronous call needs its Begin method first, then
' the End method given the returned IAsyncResult.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationPerformanceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationPerformanceList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's SoapDocumentMethodAttribute by the name string, so the
            ' string must match the method name exactly. The ByRef intTotalRecCount and strMessage
            ' are sent with their current values as well as read back. The request array has 12
            ' elements, with the count at index 7 and the message at index 8; their order must
            ' match the service's parameter order.
            Dim results() As Object = Me.Invoke("LocationPerformanceList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The response array holds only the return value and the ByRef parameters: index 0 is
            ' the table, 1 the total record count and 2 the message. A row count that arrives as
            ' Nothing becomes 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            ' Invoke raises a SoapException for a server fault, so these assignments run only
            ' after a good reply; on a fault the caller's count and message keep their earlier
            ' values.
            strMessage = CType(results(2),String)
            ' The table is read last, after both ByRef outputs are set, so the caller sees all
            ' three values from the same reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationPerformanceList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef parameters of the blocking form are ByVal here, and their values only
            ' travel in the request. The results are available only through
            ' EndLocationPerformanceList. BeginInvoke looks up the SOAP metadata of the blocking
            ' method named by the string, so renaming that method breaks this call as well.
            Return Me.BeginInvoke("LocationPerformanceList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationPerformanceList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply for this asyncResult arrives, and it rethrows any
            ' fault from the call. It must receive the IAsyncResult returned by the matching Begin
            ' method on this same proxy instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index layout matches the blocking form: 0 is the table, 1 the count and 2 the
            ' message.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is assigned here rather than at Begin time, because the Begin method has
            ' no ByRef slot to fill.
            strMessage = CType(results(2),String)
            ' A Nothing element yields a Nothing table rather than an exception, so callers should
            ' check before binding it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationPerformanceCompanyList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationPerformanceCompanyList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request layout is the same as LocationPerformanceList, but the second element is
            ' lngCompanyID. The service gets a Long in that slot, and the server's parameter name
            ' and type there decide what it accepts.
            Dim results() As Object = Me.Invoke("LocationPerformanceCompanyList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count at index 1 is separate from the rows returned, so it can exceed the
            ' number of rows in the table when only a window between intStartRec and intEndRec is
            ' sent back.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage at index 2 carries whatever text the service places in its ref message
            ' parameter.
            strMessage = CType(results(2),String)
            ' The cast assumes the reply deserialized to a DataTable; a different type in element
            ' 0 throws an InvalidCastException here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationPerformanceCompanyList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The state object passed as asyncState is handed back through the IAsyncResult and to
            ' the callback. The callback should call EndLocationPerformanceCompanyList to collect
            ' the table, the count and the message.
            Return Me.BeginInvoke("LocationPerformanceCompanyList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationPerformanceCompanyList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The call blocks only if the reply has not arrived yet; from inside the callback it
            ' returns at once.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count at index 1 is written back to the caller's ByRef variable.
            intTotalRecCount = CType(results(1),Integer)
            ' The message at index 2 is written back the same way.
            strMessage = CType(results(2),String)
            ' The table from index 0 is the function's result.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelRTIList(ByVal strAccessCode As String, ByVal lngMasterLabelID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array follows the shared 12-element pattern, with lngMasterLabelID as
            ' the key. Adding or reordering parameters here without changing the service would
            ' shift every later element in the SOAP body.
            Dim results() As Object = Me.Invoke("MasterLabelRTIList", New Object() {strAccessCode, lngMasterLabelID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The ByRef count is read from index 1 of the response.
            intTotalRecCount = CType(results(1),Integer)
            ' The ByRef message is read from index 2 of the response.
            strMessage = CType(results(2),String)
            ' The returned table holds whatever rows and columns the service sends for this master
            ' label key.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelRTIList(ByVal strAccessCode As String, ByVal lngMasterLabelID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts MasterLabelRTIList without blocking; the caller must keep the returned
            ' IAsyncResult to finish the call.
            Return Me.BeginInvoke("MasterLabelRTIList", New Object() {strAccessCode, lngMasterLabelID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelRTIList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The response array has the same layout as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count goes back through the ByRef parameter of the End method.
            intTotalRecCount = CType(results(1),Integer)
            ' The message goes back through the ByRef parameter of the End method.
            strMessage = CType(results(2),String)
            ' The table is returned last.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceItemList(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This uses the shared paged request shape, with lngInvoiceID as the key.
            ' filterDynamic, sortcolumn and sortdir are passed as plain strings; the service alone
            ' decides how they are read.
            Dim results() As Object = Me.Invoke("InvoiceItemList", New Object() {strAccessCode, lngInvoiceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the total count for the invoice's items.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 holds the message.
            strMessage = CType(results(2),String)
            ' Index 0 holds the page of items as a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginInvoiceItemList(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke serializes the same 12 arguments as InvoiceItemList and returns right
            ' away.
            Return Me.BeginInvoke("InvoiceItemList", New Object() {strAccessCode, lngInvoiceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInvoiceItemList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke completes the call started by BeginInvoiceItemList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count at index 1 is copied into the caller's variable.
            intTotalRecCount = CType(results(1),Integer)
            ' The message at index 2 is copied into the caller's variable.
            strMessage = CType(results(2),String)
            ' The table at index 0 is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POItemList(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The shared paged request is sent with lngPurchaseOrderID as the key. As with each
            ' blocking call here, the thread waits for the full HTTP round trip, up to the proxy's
            ' Timeout.
            Dim results() As Object = Me.Invoke("POItemList", New Object() {strAccessCode, lngPurchaseOrderID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 of the response holds the total count.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 of the response holds the message.
            strMessage = CType(results(2),String)
            ' Index 0 of the response is returned as the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginPOItemList(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This is the non-blocking start of POItemList, with the same argument order.
            Return Me.BeginInvoke("POItemList", New Object() {strAccessCode, lngPurchaseOrderID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPOItemList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if needed and returns the reply array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is taken from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is taken from index 2.
            strMessage = CType(results(2),String)
            ' The table is taken from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLoginPermissions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserLoginPermissions(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This operation has no paging or sort arguments, so the request has only 6 elements
            ' and strMessage is at index 2.
            Dim results() As Object = Me.Invoke("UserLoginPermissions", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef parameter the message moves up to index 1, not 2 as in the paged
            ' calls. Copying the index pattern from those calls would read past the end of this
            ' reply.
            strMessage = CType(results(1),String)
            ' The permissions come back as a DataTable at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserLoginPermissions(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed by value and only seeds the request; EndUserLoginPermissions
            ' returns the service's message.
            Return Me.BeginInvoke("UserLoginPermissions", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserLoginPermissions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array has two elements: the table, then the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the message, because this operation has no count output.
            strMessage = CType(results(1),String)
            ' The table at index 0 is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSKUGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentSKUGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The shared 12-element paged request is sent with lngShipmentID as the key.
            Dim results() As Object = Me.Invoke("ShipmentSKUGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The page of rows is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentSKUGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts ShipmentSKUGridView without blocking.
            Return Me.BeginInvoke("ShipmentSKUGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentSKUGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the same reply layout as the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSKUGridViewFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentSKUGridViewFiltered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The arguments match ShipmentSKUGridView exactly; only the operation name differs,
            ' and that name alone picks which service method runs.
            Dim results() As Object = Me.Invoke("ShipmentSKUGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentSKUGridViewFiltered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string must stay equal to ShipmentSKUGridViewFiltered for
            ' BeginInvoke to find its SOAP settings.
            Return Me.BeginInvoke("ShipmentSKUGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentSKUGridViewFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke finishes the filtered SKU call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is copied to the ByRef parameter.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is copied to the ByRef parameter.
            strMessage = CType(results(2),String)
            ' The table is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentReceiptGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentReceiptGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This call sends paging and sort arguments but has no total count parameter, so the
            ' request has 11 elements, with strMessage at index 7.
            Dim results() As Object = Me.Invoke("ShipmentReceiptGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' Without a count output, the message is at index 1 of the reply.
            strMessage = CType(results(1),String)
            ' The table is returned from index 0; the caller gets no total row count for paging.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentReceiptGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 11 arguments mirror ShipmentReceiptGridView, and the message is a request value
            ' only.
            Return Me.BeginInvoke("ShipmentReceiptGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentReceiptGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array holds the table and the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 1.
            strMessage = CType(results(1),String)
            ' The table is read from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentTransactionGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentTransactionGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request shape is the same 11-element, no-count form as ShipmentReceiptGridView.
            Dim results() As Object = Me.Invoke("ShipmentTransactionGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1, because there is no count before it.
            strMessage = CType(results(1),String)
            ' The table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentTransactionGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the transaction grid request with the same 11 arguments.
            Return Me.BeginInvoke("ShipmentTransactionGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentTransactionGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke finishes the call begun with this IAsyncResult.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 1.
            strMessage = CType(results(1),String)
            ' The table is read from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentMasterLabelGridViewFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentMasterLabelGridViewFiltered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request returns to the 12-element paged form with a count, again keyed by
            ' lngShipmentID.
            Dim results() As Object = Me.Invoke("ShipmentMasterLabelGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentMasterLabelGridViewFiltered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts ShipmentMasterLabelGridViewFiltered without blocking; the count and the
            ' message are only request values here.
            Return Me.BeginInvoke("ShipmentMasterLabelGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentMasterLabelGridViewFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the reply array for the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentIndividualRTILabels", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentIndividualRTILabels(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The key here is an Integer, intMasterLabelUID, rather than the Long used by the
            ' other calls, so the SOAP body carries an int in element 1. Values above
            ' Integer.MaxValue cannot be passed.
            Dim results() As Object = Me.Invoke("ShipmentIndividualRTILabels", New Object() {strAccessCode, intMasterLabelUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read from index 1, as in the other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table of individual labels is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

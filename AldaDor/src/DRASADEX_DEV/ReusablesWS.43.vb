' Client proxy methods that call paged list operations on a remote SOAP web service and return
' each result set as a DataTable. Each operation comes as a synchronous method built on Invoke and
' an asynchronous pair built on BeginInvoke and EndInvoke. Most operations send the same request
' layout: access code, one entity ID, start and end record, filter, sort column, sort direction,
' total count, message, then module, page and user names. In every response array the DataTable
' sits at index 0 and the ByRef outputs follow in declaration order. A Begin call yields the table
' and outputs only when its IAsyncResult is passed to the matching End method.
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
        ''' Starts LocationUnauthorizedSKUList without blocking. BeginInvoke finds the SOAP
        ''' description of the call by the name string, so that string must exactly match a method
        ''' of this class that carries the SOAP attribute. The total count and message are ByVal
        ''' here: whatever the caller passes is serialized into the request, and the values the
        ''' service returns are available only through EndLocationUnauthorizedSKUList.
        ''' </summary>
        Public Function BeginLocationUnauthorizedSKUList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list values in the same order as the parameters of the synchronous
            ' method with this name, because each slot is bound to the parameter at the same
            ' position.
            Return Me.BeginInvoke("LocationUnauthorizedSKUList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginLocationUnauthorizedSKUList finishes, if it has
        ''' not finished already, and rethrows any exception the call raised. asyncResult must be
        ''' the object that Begin returned. For example, a response array of {table, 250, "Done"}
        ''' sets intTotalRecCount to 250 and strMessage to "Done" and returns table.
        ''' </summary>
        Public Function EndLocationUnauthorizedSKUList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the first ByRef output because index 0 holds the return value. Reordering
            ' the ByRef parameters in the synchronous signature would shift these indexes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType throws InvalidCastException if element 0 is not a DataTable, and an element 0
            ' of Nothing comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped binding. The request body is one element named after the
        ''' operation, with one child per parameter named after that parameter, so renaming a
        ''' parameter changes the XML that is sent. The first argument is the SOAPAction value the
        ''' server uses to select the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationEmailList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationEmailList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke blocks until the response arrives. A SOAP fault surfaces as an exception, and
            ' then neither ByRef output is updated. ByRef parameters are in/out in the message, so
            ' the caller's current intTotalRecCount and strMessage are also sent to the service.
            Dim results() As Object = Me.Invoke("LocationEmailList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The returned table is whatever the service produced; the proxy does not inspect or
            ' filter its rows or columns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' callback, if supplied, runs when the response arrives. asyncState is returned unchanged
        ''' through IAsyncResult.AsyncState, so a caller can tell its pending calls apart.
        ''' </summary>
        Public Function BeginLocationEmailList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationEmailList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the outputs from the same positions as LocationEmailList. Both methods must change
        ''' together if the service adds or reorders output parameters.
        ''' </summary>
        Public Function EndLocationEmailList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for completion if needed, so calling it on the request thread turns
            ' the asynchronous call back into a blocking one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paging contract as the other list calls. The proxy sends intStartRec, intEndRec,
        ''' filterDynamic, sortcolumn and sortdir unchanged, so any range or format checks happen on
        ''' the service side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationPerformanceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationPerformanceList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Each array slot binds to the parameter at the same position in this signature.
            ' Inserting a parameter means inserting its value at the same position here and in
            ' BeginLocationPerformanceList.
            Dim results() As Object = Me.Invoke("LocationPerformanceList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationPerformanceList. It returns at once with an IAsyncResult,
        ''' which the caller polls, waits on, or receives in callback.
        ''' </summary>
        Public Function BeginLocationPerformanceList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationPerformanceList", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the LocationPerformanceList response: table at index 0, total count at index 1,
        ''' message at index 2.
        ''' </summary>
        Public Function EndLocationPerformanceList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the location calls, the second parameter is lngCompanyID. Under the wrapped
        ''' literal style it is sent as an element with that name, so the service receives a company
        ''' ID here, not a location ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationPerformanceCompanyList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationPerformanceCompanyList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngCompanyID goes into the second slot, where the location calls put lngLocationID.
            ' The slot position, not the variable name, binds it to the parameter.
            Dim results() As Object = Me.Invoke("LocationPerformanceCompanyList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same twelve values as LocationPerformanceCompanyList. The two ByVal output
        ''' values are included only because the message treats them as in/out.
        ''' </summary>
        Public Function BeginLocationPerformanceCompanyList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationPerformanceCompanyList", New Object() {strAccessCode, lngCompanyID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginLocationPerformanceCompanyList. Calling it twice on the same
        ''' IAsyncResult is not supported by the underlying EndInvoke.
        ''' </summary>
        Public Function EndLocationPerformanceCompanyList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Master label variant of the paged list pattern. The entity key is lngMasterLabelID, and
        ''' the outputs come back the same way as in the location calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelRTIList(ByVal strAccessCode As String, ByVal lngMasterLabelID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' On success, intTotalRecCount and strMessage are overwritten with the service's
            ' values, even if the service returns them unchanged.
            Dim results() As Object = Me.Invoke("MasterLabelRTIList", New Object() {strAccessCode, lngMasterLabelID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts MasterLabelRTIList asynchronously. Until EndMasterLabelRTIList runs, the caller
        ''' has neither the table nor the count.
        ''' </summary>
        Public Function BeginMasterLabelRTIList(ByVal strAccessCode As String, ByVal lngMasterLabelID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelRTIList", New Object() {strAccessCode, lngMasterLabelID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the response positions to typed results. If the service returned no value for a
        ''' ByRef slot, CType turns Nothing into 0 for the count and Nothing for the message.
        ''' </summary>
        Public Function EndMasterLabelRTIList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Invoice line list. lngInvoiceID is the only parameter that differs from the other list
        ''' calls, and it travels as its own named element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceItemList(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Blocks the calling thread for the whole round trip, so a slow service delays the
            ' caller by the same time.
            Dim results() As Object = Me.Invoke("InvoiceItemList", New Object() {strAccessCode, lngInvoiceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of InvoiceItemList with the same argument order, plus callback and
        ''' asyncState at the end.
        ''' </summary>
        Public Function BeginInvoiceItemList(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceItemList", New Object() {strAccessCode, lngInvoiceID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The caller's intTotalRecCount and strMessage are replaced only after EndInvoke succeeds.
        ''' If it throws, they keep their previous values.
        ''' </summary>
        Public Function EndInvoiceItemList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Purchase order line list keyed by lngPurchaseOrderID, with the same paging, filter and
        ''' sort inputs as the other list calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POItemList(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must match both the SOAP action suffix and this method's
            ' name, because Invoke looks up the method description by name.
            Dim results() As Object = Me.Invoke("POItemList", New Object() {strAccessCode, lngPurchaseOrderID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts POItemList asynchronously. The IAsyncResult it returns must later go to
        ''' EndPOItemList.
        ''' </summary>
        Public Function BeginPOItemList(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POItemList", New Object() {strAccessCode, lngPurchaseOrderID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Retrieves the POItemList page and its two outputs once the asynchronous call has
        ''' finished.
        ''' </summary>
        Public Function EndPOItemList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Breaks the paging pattern: there are no paging, filter or sort inputs and no total
        ''' count. Only strMessage is ByRef, so the response holds just the table and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLoginPermissions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserLoginPermissions(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, _
                    ByVal strUserName As String) As System.Data.DataTable
            ' Six values are sent in signature order, with strMessage third, matching its position
            ' in the parameter list.
            Dim results() As Object = Me.Invoke("UserLoginPermissions", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef output, the message is at index 1, not index 2 as in the paged
            ' calls. Copying the index from the other methods would read past the end of the
            ' array.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of UserLoginPermissions. The message is sent ByVal and comes back only
        ''' through EndUserLoginPermissions.
        ''' </summary>
        Public Function BeginUserLoginPermissions(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserLoginPermissions", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as the synchronous form: table at index 0, message at index 1. For example,
        ''' {table, "Denied"} sets strMessage to "Denied" and returns table.
        ''' </summary>
        Public Function EndUserLoginPermissions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shipment SKU grid keyed by lngShipmentID, following the same paged list pattern.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSKUGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentSKUGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ShipmentSKUGridView and ShipmentSKUGridViewFiltered send identical argument lists.
            ' Only the operation name decides which one the service runs.
            Dim results() As Object = Me.Invoke("ShipmentSKUGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ShipmentSKUGridView without blocking, using the same argument order as the
        ''' synchronous call.
        ''' </summary>
        Public Function BeginShipmentSKUGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentSKUGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the asynchronous ShipmentSKUGridView result into the table, the total count and
        ''' the message.
        ''' </summary>
        Public Function EndShipmentSKUGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Separate service operation with the same signature as ShipmentSKUGridView. Its own
        ''' action string routes it to a different server method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSKUGridViewFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentSKUGridViewFiltered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' filterDynamic is passed through as given, and what it selects is up to the service.
            Dim results() As Object = Me.Invoke("ShipmentSKUGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of ShipmentSKUGridViewFiltered. The operation name string must stay in
        ''' sync with the synchronous method name.
        ''' </summary>
        Public Function BeginShipmentSKUGridViewFiltered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentSKUGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the filtered SKU request and copies its outputs back to the caller.
        ''' </summary>
        Public Function EndShipmentSKUGridViewFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Receipt grid for a shipment, using the same paged list contract and the same
        ''' lngShipmentID key as the SKU grids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentReceiptGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentReceiptGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Shares the Shipment prefix and argument list with the SKU grids. A typo in this
            ' string would call a different operation, or none.
            Dim results() As Object = Me.Invoke("ShipmentReceiptGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ShipmentReceiptGridView asynchronously. The result is read with
        ''' EndShipmentReceiptGridView.
        ''' </summary>
        Public Function BeginShipmentReceiptGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentReceiptGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the receipt grid page, total count and message from the completed asynchronous
        ''' call.
        ''' </summary>
        Public Function EndShipmentReceiptGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Transaction grid for a shipment, using the same paged inputs and the same two ByRef
        ''' outputs as the other shipment grids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentTransactionGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentTransactionGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, _
                    ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, _
                    ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The response follows the same three-slot layout as the other paged calls: table,
            ' then total count, then message.
            Dim results() As Object = Me.Invoke("ShipmentTransactionGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ShipmentTransactionGridView without blocking. The IAsyncResult carries asyncState
        ''' and signals completion for the caller to collect the results.
        ''' </summary>
        Public Function BeginShipmentTransactionGridView(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same twelve values in the same order as the synchronous call, followed by callback
            ' and asyncState for BeginInvoke.
            Return Me.BeginInvoke("ShipmentTransactionGridView", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
    End Class
    
End Namespace

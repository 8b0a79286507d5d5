' Calls remote SOAP operations over HTTP for shipping, alerts, invoices, invoice items and
' location lookups. Each operation comes as a blocking call plus a Begin/End pair for asynchronous
' use. A blocking method packs its arguments, in declaration order, into an object array and
' passes it with the operation name to the inherited Invoke, which sends a document/literal
' wrapped request; the reply array is then unpacked by position into the return value and the
' ByRef outputs. The Begin methods pass the same array to BeginInvoke, and the matching End method
' calls EndInvoke and unpacks the reply the same way. Endpoint, credentials and timeouts come from
' the inherited protocol state that all calls on one instance share.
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
        ''' Completes an asynchronous TestComplete call. The reply array holds the Boolean result at
        ''' index 0 and the status text at index 1, so the indexes must stay as written.
        ''' </summary>
        Public Overloads Function EndTestComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke waits for the request if it has not finished yet, and rethrows any SOAP
            ' fault or transport error that the call raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service contract. Wrapped style puts
        ''' all parameters inside one element named after the operation, and Literal use sends them
        ''' without SOAP encoding annotations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub ShipNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal lngSKUID As Long, ByVal dcmlQuantity As Decimal, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String)
            ' The eleven values follow the parameter list exactly, because Invoke maps array
            ' positions onto the declared parameters. strMessage is included because a ByRef
            ' parameter is sent to the service as well as returned.
            Dim results() As Object = Me.Invoke("ShipNS", New Object() {strAccessCode, strBarcode, lngLocationID, lngShipToLocationID, strUsername, lngDeviceID, lngSKUID, dcmlQuantity, lngShipmentID, strMessage, strModuleName})
            ' With no return value, the only output is the ByRef status text, which sits at index
            ' 0 of the reply array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is ByVal here because it could not
        ''' be written after this method returns, so the reply text is recovered only through
        ''' EndShipNS.
        ''' </summary>
        Public Function BeginShipNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal lngSKUID As Long, ByVal dcmlQuantity As Decimal, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the response arrives. asyncState is exposed unchanged on the
            ' returned IAsyncResult for the caller's own bookkeeping.
            Return Me.BeginInvoke("ShipNS", New Object() {strAccessCode, strBarcode, lngLocationID, lngShipToLocationID, strUsername, lngDeviceID, lngSKUID, dcmlQuantity, lngShipmentID, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass in the IAsyncResult returned by BeginShipNS. This call blocks if the response has
        ''' not arrived yet.
        ''' </summary>
        Public Overloads Sub EndShipNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends only the alert ID with the user, module and page names. Any outcome is reported
        ''' back solely through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub AlertDelete(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The name string must equal this method's name, because Invoke looks up the method by
            ' that name to read its SOAP attribute. Renaming one without the other breaks the call
            ' at run time.
            Dim results() As Object = Me.Invoke("AlertDelete", New Object() {strAccessCode, lngAlertID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same six-value array as AlertDelete; its status reply can only be read with
        ''' EndAlertDelete.
        ''' </summary>
        Public Function BeginAlertDelete(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AlertDelete", New Object() {strAccessCode, lngAlertID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like the blocking form, this reads the status text from index 0 because the operation
        ''' has no return value.
        ''' </summary>
        Public Overloads Sub EndAlertDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The DataTable is rebuilt from the XML response, so it is a new object owned by the
        ''' caller. Its columns are whatever the service writes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function AlertDetail(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Here strModuleName comes before strUserName, and strPageName comes last. This order
            ' differs from the save and delete operations, so check each array against its own
            ' parameter list.
            Dim results() As Object = Me.Invoke("AlertDetail", New Object() {strAccessCode, lngAlertID, strMessage, strModuleName, strUserName, strPageName})
            ' For operations that return a value, the return value comes first in the reply array,
            ' which pushes the ByRef status text to index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument array must match the blocking AlertDetail one element for element, because
        ''' both are matched against the same operation's parameters.
        ''' </summary>
        Public Function BeginAlertDetail(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AlertDetail", New Object() {strAccessCode, lngAlertID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same way as AlertDetail: the table at index 0, the message at index 1.
        ''' </summary>
        Public Overloads Function EndAlertDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' bolIsRemoved is sent as given. This method neither reads it nor returns it, so whatever
        ''' it means is decided by the service alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub AlertSave(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal bolIsRemoved As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Seven values: the flag sits between the alert ID and the user name, matching the
            ' declared order.
            Dim results() As Object = Me.Invoke("AlertSave", New Object() {strAccessCode, lngAlertID, bolIsRemoved, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage becomes ByVal for the asynchronous form, and its reply comes back only
        ''' through EndAlertSave.
        ''' </summary>
        Public Function BeginAlertSave(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal bolIsRemoved As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AlertSave", New Object() {strAccessCode, lngAlertID, bolIsRemoved, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the status text comes back, at index 0.
        ''' </summary>
        Public Overloads Sub EndAlertSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes an Integer user ID rather than a Long and returns a whole DataSet, which may carry
        ''' several tables, rather than a single number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertsCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function UserAlertsCount(ByVal strAccessCode As String, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' intUserID is declared Integer, so a Long ID has to be narrowed before the call. With
            ' Option Strict Off, that conversion throws an overflow error when the value is out of
            ' Integer range.
            Dim results() As Object = Me.Invoke("UserAlertsCount", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same five values as the blocking call, followed by the callback and the state object.
        ''' </summary>
        Public Function BeginUserAlertsCount(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserAlertsCount", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DataSet at index 0, message at index 1, read the same way as in UserAlertsCount.
        ''' </summary>
        Public Overloads Function EndUserAlertsCount(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean together with the status text. The Boolean is taken
        ''' straight from the reply and is not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function DeleteUserAlert(ByVal strAccessCode As String, ByVal intUserAlertID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' The user alert ID goes second, just after the access code. Keep that position if
            ' parameters are added.
            Dim results() As Object = Me.Invoke("DeleteUserAlert", New Object() {strAccessCode, intUserAlertID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Pair this with EndDeleteUserAlert to get both the Boolean and the message.
        ''' </summary>
        Public Function BeginDeleteUserAlert(ByVal strAccessCode As String, ByVal intUserAlertID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteUserAlert", New Object() {strAccessCode, intUserAlertID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as the blocking call: the Boolean at index 0, then strMessage.
        ''' </summary>
        Public Overloads Function EndDeleteUserAlert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes both an invoice ID and a client ID and returns a DataSet. How the two filter the
        ''' result is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoicesItemsDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InvoicesItemsDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal intClientID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Seven values, with strPageName before strUserName. That ordering is local to this
            ' operation.
            Dim results() As Object = Me.Invoke("InvoicesItemsDetails", New Object() {strAccessCode, intInvoiceID, intClientID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous start carries the same seven values; the DataSet is only available from
        ''' EndInvoicesItemsDetails.
        ''' </summary>
        Public Function BeginInvoicesItemsDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal intClientID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoicesItemsDetails", New Object() {strAccessCode, intInvoiceID, intClientID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DataSet first, then the message.
        ''' </summary>
        Public Overloads Function EndInvoicesItemsDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns one DataTable for a single invoice ID and uses the same access, module, page and
        ''' user fields as the other invoice calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrintInvoiceDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function PrintInvoiceDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values in declared order; strMessage sits third, after the invoice ID.
            Dim results() As Object = Me.Invoke("PrintInvoiceDetails", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors PrintInvoiceDetails, with the callback and state object appended after the
        ''' payload values.
        ''' </summary>
        Public Function BeginPrintInvoiceDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PrintInvoiceDetails", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DataTable at index 0, message at index 1.
        ''' </summary>
        Public Overloads Function EndPrintInvoiceDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches a DataTable for one invoice ID. Whatever template data it holds is read from the
        ''' table by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInvoiceEmailTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetInvoiceEmailTemplate(ByVal strAccessCode As String, ByVal intInvoiceId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same six-slot layout as PrintInvoiceDetails, so the two requests differ only in
            ' operation name.
            Dim results() As Object = Me.Invoke("GetInvoiceEmailTemplate", New Object() {strAccessCode, intInvoiceId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Start the template fetch here and finish it with EndGetInvoiceEmailTemplate.
        ''' </summary>
        Public Function BeginGetInvoiceEmailTemplate(ByVal strAccessCode As String, ByVal intInvoiceId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetInvoiceEmailTemplate", New Object() {strAccessCode, intInvoiceId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table at index 0 and the message at index 1.
        ''' </summary>
        Public Overloads Function EndGetInvoiceEmailTemplate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has two ByRef parameters: lngInvoiceID is sent and then overwritten with the value the
        ''' service returns, and strMessage is handled the same way. dtInvoiceDate is serialized as
        ''' an XML dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub InvoiceSave(ByVal strAccessCode As String, ByRef lngInvoiceID As Long, ByVal lngClientID As Long, ByVal lngCompanyID As Long, ByVal lngLocationID As Integer, ByVal lngLeaseID As Integer, ByVal dcmTotal As Decimal, ByVal blnIsPaid As Boolean, ByVal dtInvoiceDate As Date, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Thirteen values in declared order. lngLocationID and lngLeaseID are Integer-typed
            ' here, so their slots carry Integer values.
            Dim results() As Object = Me.Invoke("InvoiceSave", New Object() {strAccessCode, lngInvoiceID, lngClientID, lngCompanyID, lngLocationID, lngLeaseID, dcmTotal, blnIsPaid, dtInvoiceDate, strUsername, strMessage, strModuleName, strPageName})
            ' With no return value, the ByRef outputs fill the reply array in declaration order:
            ' lngInvoiceID at index 0, then strMessage at index 1. Reversing the casts would fail
            ' the conversions.
            lngInvoiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both ByRef parameters become ByVal here, so the returned invoice ID is only obtainable
        ''' through EndInvoiceSave.
        ''' </summary>
        Public Function BeginInvoiceSave(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal lngClientID As Long, ByVal lngCompanyID As Long, ByVal lngLocationID As Integer, ByVal lngLeaseID As Integer, ByVal dcmTotal As Decimal, ByVal blnIsPaid As Boolean, ByVal dtInvoiceDate As Date, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceSave", New Object() {strAccessCode, lngInvoiceID, lngClientID, lngCompanyID, lngLocationID, lngLeaseID, dcmTotal, blnIsPaid, dtInvoiceDate, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes both outputs ByRef, in the same order as the blocking form, and fills them from
        ''' the completed call.
        ''' </summary>
        Public Overloads Sub EndInvoiceSave(ByVal asyncResult As System.IAsyncResult, ByRef lngInvoiceID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Assign the ID before the message to match the reply layout used by InvoiceSave.
            lngInvoiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngInvItemID is ByVal, so unlike InvoiceSave no item ID comes back. dcmTotal is not
        ''' derived from Qty and UnitCost here: with Qty 3 and UnitCost 2.50, whatever dcmTotal the
        ''' caller passes, such as 7.50 or 0, is sent unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceItemSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub InvoiceItemSave(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal lngInvItemID As Long, ByVal dcmTotal As Decimal, ByVal Qty As Decimal, ByVal UnitCost As Decimal, ByVal Desc As String, ByVal Name As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Twelve values: the item's numbers, then Desc and Name, then the user, message,
            ' module and page fields.
            Dim results() As Object = Me.Invoke("InvoiceItemSave", New Object() {strAccessCode, lngInvoiceID, lngInvItemID, dcmTotal, Qty, UnitCost, Desc, Name, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same twelve values as InvoiceItemSave, plus the callback and state object.
        ''' </summary>
        Public Function BeginInvoiceItemSave(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal lngInvItemID As Long, ByVal dcmTotal As Decimal, ByVal Qty As Decimal, ByVal UnitCost As Decimal, ByVal Desc As String, ByVal Name As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceItemSave", New Object() {strAccessCode, lngInvoiceID, lngInvItemID, dcmTotal, Qty, UnitCost, Desc, Name, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only strMessage comes back, at index 0.
        ''' </summary>
        Public Overloads Sub EndInvoiceItemSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes only the invoice ID with the user, module and page names. Nothing here deletes the
        ''' invoice's items separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub InvoiceDelete(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The message sits fourth, after the user name, matching the declared order.
            Dim results() As Object = Me.Invoke("InvoiceDelete", New Object() {strAccessCode, lngInvoiceID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Finish this call with EndInvoiceDelete to read the status text.
        ''' </summary>
        Public Function BeginInvoiceDelete(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceDelete", New Object() {strAccessCode, lngInvoiceID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No return value, so the message is at index 0.
        ''' </summary>
        Public Overloads Sub EndInvoiceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The item ID here is Integer, while InvoiceItemSave takes a Long. A Long item ID above
        ''' Integer range overflows when narrowed at the call site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceItemDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub InvoiceItemDelete(ByVal strAccessCode As String, ByVal intInvItemID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Six values in the same layout as InvoiceDelete, with the item ID in the second slot.
            Dim results() As Object = Me.Invoke("InvoiceItemDelete", New Object() {strAccessCode, intInvItemID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same payload as the blocking form; the status text is returned through
        ''' EndInvoiceItemDelete.
        ''' </summary>
        Public Function BeginInvoiceItemDelete(ByVal strAccessCode As String, ByVal intInvItemID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceItemDelete", New Object() {strAccessCode, intInvItemID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the status text from index 0.
        ''' </summary>
        Public Overloads Sub EndInvoiceItemDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The ID parameter is declared Long even though its name starts with int, so it is
        ''' serialized as a 64-bit value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationByLocationID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function LocationByLocationID(ByVal strAccessCode As String, ByVal intLocationId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five values, with no page name: strModuleName precedes strUserName.
            Dim results() As Object = Me.Invoke("LocationByLocationID", New Object() {strAccessCode, intLocationId, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the location lookup; the table is read back through EndLocationByLocationID.
        ''' </summary>
        Public Function BeginLocationByLocationID(ByVal strAccessCode As String, ByVal intLocationId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationByLocationID", New Object() {strAccessCode, intLocationId, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DataTable at index 0, message at index 1.
        ''' </summary>
        Public Overloads Function EndLocationByLocationID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up a location by shipment ID instead of location ID, with the same five-value
        ''' shape and DataTable result as LocationByLocationID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationByShipmentID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function LocationByShipmentID(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The shipment ID takes the second slot, where the location ID sits in the sibling
            ' operation.
            Dim results() As Object = Me.Invoke("LocationByShipmentID", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five values, plus the callback and state object.
        ''' </summary>
        Public Function BeginLocationByShipmentID(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationByShipmentID", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the lookup completes if needed, then unpacks the reply.
        ''' </summary>
        Public Overloads Function EndLocationByShipmentID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The table comes from index 0 because the return value precedes the ByRef message in
            ' the reply array.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

' Calls remote SOAP operations for alerts, invoices, invoice items, locations, companies, repair
' types, time spent and barcode changes. Each call's arguments are packed into an object array,
' which the inherited SoapHttpClientProtocol serializes as a document-literal, wrapped request.
' Most operations have a synchronous method that blocks on Invoke, plus a Begin/End pair that
' splits the same call across BeginInvoke and EndInvoke. The response arrives as an object array:
' slot 0 holds the return value when the operation has one, and the ByRef parameters follow in
' declaration order. Each method casts those slots back onto its result and ByRef arguments, so an
' End call needs the IAsyncResult from the matching Begin call on this same instance.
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
        ''' Starts AlertSave without blocking. BeginInvoke resolves the operation name against the
        ''' synchronous method of that name in this class, and it takes the SOAP action and wrapping
        ''' from that method's attribute. The name string must therefore match that method exactly.
        ''' The returned IAsyncResult is the only handle to the pending request, so keep it for
        ''' EndAlertSave.
        ''' </summary>
        Public Function BeginAlertSave(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal bolIsRemoved As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the synchronous method's parameter order, because the
            ' serializer pairs values with parameters by position, not by name.
            Return Me.BeginInvoke("AlertSave", New Object() {strAccessCode, lngAlertID, bolIsRemoved, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes an AlertSave started by BeginAlertSave. The operation has no return value, so
        ''' slot 0 of the response holds the first ByRef parameter, the message. If the call failed,
        ''' EndInvoke raises that failure here rather than returning.
        ''' </summary>
        Public Sub EndAlertSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the response arrives if the request is still running, then
            ' returns the deserialized out values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType of a missing element to String yields Nothing, so callers should allow for a
            ' null message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the wrapped, literal message shape that the
        ''' service must expect. Invoke and BeginInvoke both read it through the method name, so
        ''' renaming the method without changing the name strings breaks both call styles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAlertsCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UserAlertsCount(ByVal strAccessCode As String, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is ByRef but is still sent with the request, so whatever the caller
            ' placed in it reaches the service. The service's own message then replaces it on
            ' return.
            Dim results() As Object = Me.Invoke("UserAlertsCount", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUserName})
            ' The response holds two slots: index 0 is the DataSet return value and index 1 is the
            ' ByRef message. Reading them in the other order would fail the cast.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes strMessage ByVal, because a ByRef value cannot be written
        ''' back after Begin returns. The service's message only reaches the caller through
        ''' EndUserAlertsCount.
        ''' </summary>
        Public Function BeginUserAlertsCount(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserAlertsCount", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the synchronous UserAlertsCount: the message is read from
        ''' slot 1 and the DataSet from slot 0. A Nothing in slot 0 comes back as a null DataSet
        ''' rather than an exception.
        ''' </summary>
        Public Function EndUserAlertsCount(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Deletes one user alert and reports the outcome as a Boolean return value plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeleteUserAlert(ByVal strAccessCode As String, ByVal intUserAlertID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("DeleteUserAlert", New Object() {strAccessCode, intUserAlertID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' Converting a Nothing slot to Boolean gives False in VB, so an empty result looks the
            ' same as a reported failure. Read strMessage to tell the two apart.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the same request as DeleteUserAlert. Only the initial message value travels here,
        ''' and the outcome arrives through EndDeleteUserAlert.
        ''' </summary>
        Public Function BeginDeleteUserAlert(ByVal strAccessCode As String, ByVal intUserAlertID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteUserAlert", New Object() {strAccessCode, intUserAlertID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean comes from slot 0 and the message from slot 1, mirroring DeleteUserAlert. A
        ''' failed request raises from EndInvoke before either cast runs.
        ''' </summary>
        Public Function EndDeleteUserAlert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns invoice item details for an invoice and client pair as a DataSet, along with a
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoicesItemsDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function InvoicesItemsDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal intClientID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Both IDs go first after the access code, and the invoice ID precedes the client ID.
            ' Swapping the two Integers would still serialize without error but would ask for
            ' different data.
            Dim results() As Object = Me.Invoke("InvoicesItemsDetails", New Object() {strAccessCode, intInvoiceID, intClientID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts InvoicesItemsDetails without blocking. It takes the same seven values in the same
        ''' order, followed by the callback and a caller-defined state object that comes back
        ''' through the IAsyncResult.
        ''' </summary>
        Public Function BeginInvoicesItemsDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal intClientID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoicesItemsDetails", New Object() {strAccessCode, intInvoiceID, intClientID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 is the message and slot 0 is the DataSet, the same layout as the synchronous
        ''' call.
        ''' </summary>
        Public Function EndInvoicesItemsDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns a single DataTable for one invoice. Unlike the item-details call it needs no
        ''' client ID, and it returns a table rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrintInvoiceDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function PrintInvoiceDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("PrintInvoiceDetails", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The cast targets DataTable, so a response deserialized as another type would fail
            ' here with an invalid cast.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of PrintInvoiceDetails. strMessage is passed by value and only its
        ''' starting content is sent.
        ''' </summary>
        Public Function BeginPrintInvoiceDetails(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PrintInvoiceDetails", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndPrintInvoiceDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the email template data for one invoice as a DataTable. Its parameter list
        ''' matches PrintInvoiceDetails apart from the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInvoiceEmailTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetInvoiceEmailTemplate(ByVal strAccessCode As String, ByVal intInvoiceId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetInvoiceEmailTemplate", New Object() {strAccessCode, intInvoiceId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts GetInvoiceEmailTemplate without blocking. Complete it with
        ''' EndGetInvoiceEmailTemplate on the same instance to get the table and message.
        ''' </summary>
        Public Function BeginGetInvoiceEmailTemplate(ByVal strAccessCode As String, ByVal intInvoiceId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetInvoiceEmailTemplate", New Object() {strAccessCode, intInvoiceId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts slot 1 to the message and slot 0 to the DataTable.
        ''' </summary>
        Public Function EndGetInvoiceEmailTemplate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves an invoice header. lngInvoiceID is ByRef, so the value the service returns for it
        ''' overwrites the caller's variable. Passing 0 and receiving 57 leaves the variable at 57
        ''' after the call. lngLocationID and lngLeaseID are declared Integer, so values outside the
        ''' Integer range fail at the caller before any request is built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub InvoiceSave(ByVal strAccessCode As String, ByRef lngInvoiceID As Long, ByVal lngClientID As Long, ByVal lngCompanyID As Long, ByVal lngLocationID As Integer, ByVal lngLeaseID As Integer, ByVal dcmTotal As Decimal, ByVal blnIsPaid As Boolean, ByVal dtInvoiceDate As Date, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The array carries thirteen values in declaration order, including the current
            ' invoice ID and message, because ByRef parameters are sent as inputs as well as
            ' returned.
            Dim results() As Object = Me.Invoke("InvoiceSave", New Object() {strAccessCode, lngInvoiceID, lngClientID, lngCompanyID, lngLocationID, lngLeaseID, dcmTotal, blnIsPaid, dtInvoiceDate, strUsername, strMessage, strModuleName, strPageName})
            ' InvoiceSave has no return value, so the ByRef values fill the response from slot 0:
            ' the invoice ID comes first and the message second, in declaration order.
            lngInvoiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of InvoiceSave. Both ByRef values become ByVal here, so the updated
        ''' invoice ID is only available once EndInvoiceSave runs.
        ''' </summary>
        Public Function BeginInvoiceSave(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal lngClientID As Long, ByVal lngCompanyID As Long, ByVal lngLocationID As Integer, ByVal lngLeaseID As Integer, ByVal dcmTotal As Decimal, ByVal blnIsPaid As Boolean, ByVal dtInvoiceDate As Date, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceSave", New Object() {strAccessCode, lngInvoiceID, lngClientID, lngCompanyID, lngLocationID, lngLeaseID, dcmTotal, blnIsPaid, dtInvoiceDate, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes two ByRef targets and fills them from slots 0 and 1. Passing the IAsyncResult of a
        ''' different operation would not yield these slots.
        ''' </summary>
        Public Sub EndInvoiceSave(ByVal asyncResult As System.IAsyncResult, ByRef lngInvoiceID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngInvoiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Saves one invoice line. dcmTotal, Qty and UnitCost are each sent as given; this method
        ''' does not compute or check the total from quantity and unit cost. The line is tied to its
        ''' invoice through lngInvoiceID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceItemSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub InvoiceItemSave(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal lngInvItemID As Long, ByVal dcmTotal As Decimal, ByVal Qty As Decimal, ByVal UnitCost As Decimal, ByVal Desc As String, ByVal Name As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("InvoiceItemSave", New Object() {strAccessCode, lngInvoiceID, lngInvItemID, dcmTotal, Qty, UnitCost, Desc, Name, strUsername, strMessage, strModuleName, strPageName})
            ' strMessage is the only ByRef parameter and there is no return value, so it is the
            ' sole slot, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts InvoiceItemSave without blocking. Desc and Name are sent in the same positions as
        ''' in the synchronous call.
        ''' </summary>
        Public Function BeginInvoiceItemSave(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal lngInvItemID As Long, ByVal dcmTotal As Decimal, ByVal Qty As Decimal, ByVal UnitCost As Decimal, ByVal Desc As String, ByVal Name As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceItemSave", New Object() {strAccessCode, lngInvoiceID, lngInvItemID, dcmTotal, Qty, UnitCost, Desc, Name, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message comes from slot 0, matching InvoiceItemSave.
        ''' </summary>
        Public Sub EndInvoiceItemSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes an invoice by its Long ID. The outcome is reported only through the message,
        ''' because nothing is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub InvoiceDelete(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("InvoiceDelete", New Object() {strAccessCode, lngInvoiceID, strUsername, strMessage, strModuleName, strPageName})
            ' With no return value and one ByRef parameter, the response holds only the message,
            ' at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of InvoiceDelete. Any failure surfaces when EndInvoiceDelete calls
        ''' EndInvoke, not here.
        ''' </summary>
        Public Function BeginInvoiceDelete(ByVal strAccessCode As String, ByVal lngInvoiceID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceDelete", New Object() {strAccessCode, lngInvoiceID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0 of the completed response.
        ''' </summary>
        Public Sub EndInvoiceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one invoice line. The line ID is an Integer here, while InvoiceItemSave takes it
        ''' as a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceItemDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub InvoiceItemDelete(ByVal strAccessCode As String, ByVal intInvItemID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The request sends the access code, line ID, username, message, module name and page
            ' name, in that order.
            Dim results() As Object = Me.Invoke("InvoiceItemDelete", New Object() {strAccessCode, intInvItemID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts InvoiceItemDelete without blocking. Only the starting message value is sent, and
        ''' the service's message arrives through EndInvoiceItemDelete.
        ''' </summary>
        Public Function BeginInvoiceItemDelete(ByVal strAccessCode As String, ByVal intInvItemID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceItemDelete", New Object() {strAccessCode, intInvItemID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the message from slot 0, the only slot for this operation.
        ''' </summary>
        Public Sub EndInvoiceItemDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Looks up a location by ID and returns it as a DataTable. The ID parameter is declared
        ''' Long, so a Long value goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationByLocationID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationByLocationID(ByVal strAccessCode As String, ByVal intLocationId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends no page name, unlike the invoice operations, so the array has five elements.
            Dim results() As Object = Me.Invoke("LocationByLocationID", New Object() {strAccessCode, intLocationId, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationByLocationID. It uses the same five values plus the
        ''' callback and state.
        ''' </summary>
        Public Function BeginLocationByLocationID(ByVal strAccessCode As String, ByVal intLocationId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationByLocationID", New Object() {strAccessCode, intLocationId, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLocationByLocationID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up the location linked to a shipment ID, returning a DataTable and a message in
        ''' the same shape as LocationByLocationID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationByShipmentID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LocationByShipmentID(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The shipment ID takes the second position, where the location lookup sends its
            ' location ID.
            Dim results() As Object = Me.Invoke("LocationByShipmentID", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationByShipmentID. Complete it with EndLocationByShipmentID to read the table
        ''' from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function BeginLocationByShipmentID(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationByShipmentID", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLocationByShipmentID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up one company by its Long ID and returns a DataTable plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyByCompanyID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CompanyByCompanyID(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CompanyByCompanyID", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CompanyByCompanyID. Its End counterpart reads slot 0 as the table
        ''' and slot 1 as the message.
        ''' </summary>
        Public Function BeginCompanyByCompanyID(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyByCompanyID", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndCompanyByCompanyID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no lookup key apart from the access code and caller details, and returns the list
        ''' of repair types as a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepairTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetRepairTypes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message sits second in the array here, directly after the access code, because
            ' this operation has no ID parameter.
            Dim results() As Object = Me.Invoke("GetRepairTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts GetRepairTypes without blocking. The value order is the same as the synchronous
        ''' call: access code, message, module, page, user.
        ''' </summary>
        Public Function BeginGetRepairTypes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRepairTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetRepairTypes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the time-spent data as a DataTable. Its last two parameters run username then
        ''' page name, the reverse of GetRepairTypes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimeSpent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetTimeSpent(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Because the serializer matches values by position, the username and page name must
            ' stay in this order or each would arrive in the other's field.
            Dim results() As Object = Me.Invoke("GetTimeSpent", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetTimeSpent. It keeps the username-then-page order.
        ''' </summary>
        Public Function BeginGetTimeSpent(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTimeSpent", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndGetTimeSpent(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Replaces an old barcode with a new one for a given location and device. The only result
        ''' is the message, so callers must read it to learn the outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ChangeRTI(ByVal strAccessCode As String, ByVal strOldBarcode As String, ByVal strNewBarcode As String, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("ChangeRTI", New Object() {strAccessCode, strOldBarcode, strNewBarcode, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName})
            ' The message is the sole ByRef parameter and there is no return value, so it is read
            ' from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts ChangeRTI without blocking. The old barcode precedes the new one, and reversing
        ''' them would still serialize but would swap their roles.
        ''' </summary>
        Public Function BeginChangeRTI(ByVal strAccessCode As String, ByVal strOldBarcode As String, ByVal strNewBarcode As String, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ChangeRTI", New Object() {strAccessCode, strOldBarcode, strNewBarcode, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ChangeRTI and reads the message from slot 0. A failed request raises from
        ''' EndInvoke before the message is assigned.
        ''' </summary>
        Public Sub EndChangeRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

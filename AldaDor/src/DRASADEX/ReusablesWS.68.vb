' Wraps a family of SOAP web-service operations for leases, lease files, lease SKUs, shipments,
' orders, inventory by location, invoices and RMA lookups, so that callers can reach them as
' ordinary method calls. Each operation has up to three entry points: a blocking call through
' Invoke, and a Begin/End pair through BeginInvoke and EndInvoke for non-blocking use. The
' operation name string passed to Invoke or BeginInvoke selects the attributed method of that
' name, and that method's signature drives the XML request and response. The response comes back
' as an object array: the function's return value first, then each ByRef parameter in declaration
' order. Callers pass an access code, module name and user name with almost every request and read
' a status or error text back through strMessage.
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
        ''' Starts the LeaseSave request without blocking and hands back the IAsyncResult that must
        ''' later be given to EndLeaseSave. The callback, if supplied, runs when the response
        ''' arrives, and asyncState is carried through to it unchanged.
        ''' </summary>
        Public Function BeginLeaseSave(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByVal strFromLeaseDate As String, ByVal strToLeaseDate As String, ByVal intCompanyID As Integer, ByVal intWarehouseID As Integer, ByVal intStatusID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal intLeaseTypeID As Integer, ByVal strClauses As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the SOAP mapping through the class method named by the string,
            ' so the string must match that method's name exactly. The array elements must also
            ' follow that method's parameter order, because values are matched by position, not by
            ' name.
            Return Me.BeginInvoke("LeaseSave", New Object() {strAccessCode, lngLeaseID, strFromLeaseDate, strToLeaseDate, intCompanyID, intWarehouseID, intStatusID, strContactName, strContactPhone, strContactEmail, intLeaseTypeID, strClauses, strUsername, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a LeaseSave started by BeginLeaseSave, blocking until the response is in if it
        ''' has not yet arrived. Any fault raised by the service surfaces here as an exception, not
        ''' in BeginLeaseSave.
        ''' </summary>
        Public Sub EndLeaseSave(ByVal asyncResult As System.IAsyncResult, ByRef lngLeaseID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Because LeaseSave returns no value, its ByRef outputs start at index 0, giving lease
            ' ID at 0 and message at 1. A lease ID of 0 sent in may therefore come back replaced
            ' by the ID the service assigns; that is not visible from this side.
            lngLeaseID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Sends a file's bytes for a lease in a single blocking SOAP call. The base64Binary
        ''' attribute writes FileData as base64 text inside the XML element, so the message is
        ''' roughly a third larger than the raw file. The Boolean result and strMessage are the only
        ''' signals of the outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseFileSave(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' strMessage is sent in the request as well as read back, because it is ByRef in this
            ' signature; whatever text the caller holds goes out to the service.
            Dim results() As Object = Me.Invoke("LeaseFileSave", New Object() {strAccessCode, intLeaseID, strFileName, FileData, strUserName, strMessage, strModuleName})
            ' For a function, results(0) holds the return value, so the first ByRef output,
            ' strMessage, sits at index 1. The conversion must be done before the return, or the
            ' message would be lost.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' FileData has no base64 attribute here, yet it is still encoded as base64. BeginInvoke
        ''' takes the serialization rules from the LeaseFileSave method named in the string, not
        ''' from this method's own parameters.
        ''' </summary>
        Public Function BeginLeaseFileSave(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseFileSave", New Object() {strAccessCode, intLeaseID, strFileName, FileData, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives back the Boolean result of an asynchronous LeaseFileSave and writes the service
        ''' message into strMessage. Index 0 is the return value and index 1 the message, the same
        ''' layout as the blocking call.
        ''' </summary>
        Public Function EndLeaseFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Fetches one lease file by its ID and returns it as a DataTable deserialized from the
        ''' response. strMessage carries the service's status text back. The shape of the table's
        ''' columns is set by the service, not by this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLeaseFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLeaseFile(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLeaseFileID is a Long and is serialized as a 64-bit XML integer, so an ID above
            ' Integer range still goes through intact.
            Dim results() As Object = Me.Invoke("GetLeaseFile", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of GetLeaseFile. strMessage is ByVal here, so its value is only sent;
        ''' the reply text is read back through EndGetLeaseFile.
        ''' </summary>
        Public Function BeginGetLeaseFile(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLeaseFile", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataTable at index 0 and sets strMessage from index 1. It must receive the
        ''' IAsyncResult from BeginGetLeaseFile on this same proxy instance.
        ''' </summary>
        Public Function EndGetLeaseFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asks the service to delete a lease. No value is returned, so the caller can judge the
        ''' outcome only from strMessage or from an exception raised on a SOAP fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseDelete(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' The argument order, access code, ID, message, module, user, differs from the save
            ' calls, where the user name comes before the message. It must keep matching this
            ' method's parameter list.
            Dim results() As Object = Me.Invoke("LeaseDelete", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName})
            ' Index 0 here, not 1: a Sub has no return value in the array, so its single ByRef
            ' parameter is the first element.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking start of LeaseDelete, mapped through the LeaseDelete method's attribute by
        ''' name.
        ''' </summary>
        Public Function BeginLeaseDelete(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseDelete", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0 for the same reason as the blocking LeaseDelete: the
        ''' operation returns nothing, so the only output leads the array.
        ''' </summary>
        Public Sub EndLeaseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a single lease file by its Long ID. As with LeaseDelete, the result is carried
        ''' only in strMessage, at index 0 of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseFileDelete(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' lngLeaseFileID here uses the same Long ID that GetLeaseFile takes, while
            ' LeaseFileSave takes an Integer lease ID; the two kinds of ID are not
            ' interchangeable.
            Dim results() As Object = Me.Invoke("LeaseFileDelete", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of LeaseFileDelete; pair it with EndLeaseFileDelete to read the
        ''' message.
        ''' </summary>
        Public Function BeginLeaseFileDelete(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseFileDelete", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns only the message, taken from index 0, for an asynchronous LeaseFileDelete.
        ''' </summary>
        Public Sub EndLeaseFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Saves one SKU line of a lease, sending quantity, three Decimal rates, the from and to
        ''' country IDs, year and purchase order. intLeaseSKUID is ByRef, so it travels out and the
        ''' service's value comes back into it. The Decimals keep exact values in XML, so rates are
        ''' not rounded through a binary floating-point type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseSKUSave(ByVal strAccessCode As String, ByRef intLeaseSKUID As Integer, ByVal intLeaseID As Integer, ByVal intSKUID As Integer, ByVal intEAUQty As Integer, ByVal decrate As Decimal, ByVal decDestinationRate As Decimal, ByVal decExtHireRate As Decimal, ByVal intCountryFrom As Integer, ByVal intCountryTo As Integer, ByVal intYear As Integer, ByVal strPurchaseOrder As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' Fifteen arguments; their order matches the parameter list of this method, and a swap
            ' of two same-typed values such as intCountryFrom and intCountryTo would go unnoticed
            ' until the data was wrong.
            Dim results() As Object = Me.Invoke("LeaseSKUSave", New Object() {strAccessCode, intLeaseSKUID, intLeaseID, intSKUID, intEAUQty, decrate, decDestinationRate, decExtHireRate, intCountryFrom, intCountryTo, intYear, strPurchaseOrder, strUsername, strMessage, strModuleName})
            ' The first ByRef parameter lands at index 0 because the method returns nothing; the
            ' message follows at 1. A Nothing element converts to 0 under CType.
            intLeaseSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of LeaseSKUSave. Both intLeaseSKUID and strMessage are plain inputs
        ''' here; their returned values are available only from EndLeaseSKUSave.
        ''' </summary>
        Public Function BeginLeaseSKUSave(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByVal intLeaseID As Integer, ByVal intSKUID As Integer, ByVal intEAUQty As Integer, ByVal decrate As Decimal, ByVal decDestinationRate As Decimal, ByVal decExtHireRate As Decimal, ByVal intCountryFrom As Integer, ByVal intCountryTo As Integer, ByVal intYear As Integer, ByVal strPurchaseOrder As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUSave", New Object() {strAccessCode, intLeaseSKUID, intLeaseID, intSKUID, intEAUQty, decrate, decDestinationRate, decExtHireRate, intCountryFrom, intCountryTo, intYear, strPurchaseOrder, strUsername, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the SKU line ID from index 0 and the message from index 1, matching the blocking
        ''' call's layout.
        ''' </summary>
        Public Sub EndLeaseSKUSave(ByVal asyncResult As System.IAsyncResult, ByRef intLeaseSKUID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intLeaseSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one lease SKU line. The outcome is reported only through strMessage or a thrown
        ''' SOAP exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseSKUDelete(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' Argument order mirrors LeaseDelete, with the Integer SKU line ID in second place.
            Dim results() As Object = Me.Invoke("LeaseSKUDelete", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of LeaseSKUDelete.
        ''' </summary>
        Public Function BeginLeaseSKUDelete(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUDelete", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single output, the message, is at index 0 because the operation returns nothing.
        ''' </summary>
        Public Sub EndLeaseSKUDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches one lease SKU line as a DataTable, with the status text in strMessage. It takes
        ''' the same Integer ID that LeaseSKUSave returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseSKUDetail(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request carries strMessage's current text as well, because it is ByRef in this
            ' signature.
            Dim results() As Object = Me.Invoke("LeaseSKUDetail", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of LeaseSKUDetail.
        ''' </summary>
        Public Function BeginLeaseSKUDetail(ByVal strAccessCode As String, ByVal intLeaseSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUDetail", New Object() {strAccessCode, intLeaseSKUID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table from index 0, message from index 1, as in the blocking LeaseSKUDetail.
        ''' </summary>
        Public Function EndLeaseSKUDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists the shipments tied to one lease, returned as a DataTable with the message in
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseShipmentsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseShipmentsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of LeaseShipmentsList; its result is read through
        ''' EndLeaseShipmentsList.
        ''' </summary>
        Public Function BeginLeaseShipmentsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseShipmentsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table at index 0 and sets the message from index 1.
        ''' </summary>
        Public Function EndLeaseShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists the orders of one lease as a DataTable; same request and response layout as
        ''' LeaseShipmentsList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseOrdersList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseOrdersList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of LeaseOrdersList.
        ''' </summary>
        Public Function BeginLeaseOrdersList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseOrdersList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table from index 0, message from index 1.
        ''' </summary>
        Public Function EndLeaseOrdersList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns one page of SKU-by-location rows. The range is set by intStartRec and intEndRec,
        ''' along with text filters, a sort column and direction, and a date range of type
        ''' daterangetype between startdate and enddate. The dates travel as strings, so their
        ''' format is whatever the service parses. The total record and page counts come back ByRef,
        ''' so a caller can page through results without a second request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUByLocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUByLocationGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_Company As String, ByVal filter_Location As String, ByVal filter_Inbound As String, ByVal filter_OnHand As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal intSKUID As Integer, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intSKUID comes after strMessage in the argument order, so it sits between the
            ' outputs and the trailing module and user names. New arguments must go in at the same
            ' place as in the parameter list.
            Dim results() As Object = Me.Invoke("SKUByLocationGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_Company, filter_Location, filter_Inbound, filter_OnHand, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, intSKUID, strModuleName, strUserName})
            ' With three ByRef outputs, the layout is table at 0, record count at 1, page count at
            ' 2 and message at 3; for example, a 45-row result shown 20 per page would be expected
            ' to return 45 at index 1 and 3 at index 2.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of SKUByLocationGridView. The counts and message are only sent here
        ''' and are read back through EndSKUByLocationGridView.
        ''' </summary>
        Public Function BeginSKUByLocationGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_Company As String, ByVal filter_Location As String, ByVal filter_Inbound As String, ByVal filter_OnHand As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal intSKUID As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUByLocationGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_Company, filter_Location, filter_Inbound, filter_OnHand, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, intSKUID, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the two counts and the message from indexes 1 to 3 and returns the page table from
        ''' index 0, in the same order as the blocking call.
        ''' </summary>
        Public Function EndSKUByLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns one page of invoice rows, filtered by a status ID and by a dynamic filter
        ''' string. The rows are sorted by a named column and direction, with a preferred location
        ''' ID and the page name sent along. Only the total record count comes back, not a page
        ''' count, so the caller works out the page count itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order matches the parameter list, with intTotalRecCount and strMessage
            ' sent in their positions between lngPreferredLocationID and strModuleName.
            Dim results() As Object = Me.Invoke("InvoiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef outputs give table at 0, record count at 1 and message at 2; note that
            ' this is one index lower than the message in SKUByLocationGridView.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of InvoiceGridView.
        ''' </summary>
        Public Function BeginInvoiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets the record count from index 1 and the message from index 2, and returns the table
        ''' from index 0.
        ''' </summary>
        Public Function EndInvoiceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns all leases as a DataTable, with no ID or paging arguments; only the caller's
        ''' context and the page name are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Here strMessage is second in the arguments, right after the access code, so the
            ' argument order differs from the ID-based calls.
            Dim results() As Object = Me.Invoke("LeaseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of LeaseList.
        ''' </summary>
        Public Function BeginLeaseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table from index 0, message from index 1.
        ''' </summary>
        Public Function EndLeaseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the list of RMA reasons as a DataTable; this call, LeaseList and RMACauseList
        ''' share the same five-argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMAReasonList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RMAReasonList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RMAReasonList.
        ''' </summary>
        Public Function BeginRMAReasonList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMAReasonList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table from index 0, message from index 1, as in the blocking call.
        ''' </summary>
        Public Function EndRMAReasonList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the list of RMA causes as a DataTable, with the status text in strMessage at
        ''' index 1 of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMACauseList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RMACauseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of RMACauseList, mapped through the attributed RMACauseList method by
        ''' name. The IAsyncResult it returns must be kept to collect the response.
        ''' </summary>
        Public Function BeginRMACauseList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RMACauseList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

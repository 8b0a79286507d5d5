' Client-side SOAP proxy methods that call a remote service's purchase-order, PO service,
' service-location and pricing-model operations over HTTP, returning DataTables and output values
' to the caller. Every operation follows one pattern. The arguments are packed into an object
' array in signature order and handed to the base class's Invoke or BeginInvoke under the
' operation name. The reply array is then unpacked with the return value first, followed by each
' ByRef argument in declaration order. A synchronous method and its Begin/End pair share that
' mapping, so a Begin call must be followed by its End call with the same IAsyncResult to obtain
' outputs or surface errors.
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
        ''' Starts ContractServices without blocking. The operation name passed to BeginInvoke must
        ''' match a SOAP-attributed method of this proxy class, because the base class reads
        ''' parameter names and order from that method's metadata. The callback runs when the reply
        ''' arrives, and asyncState comes back as IAsyncResult.AsyncState. strMessage is ByVal here
        ''' because nothing can be written back yet.
        ''' </summary>
        Public Function BeginContractServices(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractServices", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginContractServices. EndInvoke blocks until
        ''' the reply is complete and rethrows any SOAP fault or transport error here, since this
        ''' method catches nothing.
        ''' </summary>
        Public Function EndContractServices(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply array holds the DataTable at index 0 and the ByRef output after it, so a
            ' reply of {table, "OK"} sets strMessage to "OK" and returns table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped binding: the arguments become child elements of a
        ''' PricingModelList element in the request namespace, named after this method's parameters,
        ''' and the action URI is sent as the SOAPAction header. Renaming a parameter therefore
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PricingModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PricingModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Blocks until the reply arrives. strMessage is sent with whatever the caller holds
            ' and, on a successful return, is always overwritten by the reply's value on the next
            ' line.
            Dim results() As Object = Me.Invoke("PricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes strMessage by value because the reply's message can only be
        ''' read back through EndPricingModelList.
        ''' </summary>
        Public Function BeginPricingModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Outputs are unpacked exactly as in the synchronous PricingModelList, so both forms give
        ''' callers the same table and message for the same reply.
        ''' </summary>
        Public Function EndPricingModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted grid query. filterDynamic, sortcolumn and sortdir go out as
        ''' plain strings without any client-side checking, so their format is settled between the
        ''' caller and the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is sent too, and it must stay
            ' between sortdir and strMessage in the array. Reordering the array without changing
            ' the signature would misalign the wrapped elements.
            Dim results() As Object = Me.Invoke("POServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two outputs follow the table: index 1 is the total count and index 2 is the message.
            ' A reply of {table, 137, "OK"} for intStartRec 1 and intEndRec 25 leaves 137 in
            ' intTotalRecCount, while the table holds whatever rows the service returned for that
            ' range.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both in/out values, intTotalRecCount and strMessage, become ByVal here and are still
        ''' sent in their usual positions. Their returned values are only available from
        ''' EndPOServiceGridView.
        ''' </summary>
        Public Function BeginPOServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three reply slots as POServiceGridView, so changing one unpacking without
        ''' the other would make the two call styles disagree.
        ''' </summary>
        Public Function EndPOServiceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType to Integer converts a Nothing slot to 0 rather than throwing, so a missing
            ' count reads as zero.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one PO category service by its ID. The table comes back at index 0 and the
        ''' message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceDetail(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The Long ID is serialized as an XML long, so the full 64-bit range reaches the
            ' service unchanged.
            Dim results() As Object = Me.Invoke("POServiceDetail", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for POServiceDetail. The argument order must match the
        ''' synchronous method exactly.
        ''' </summary>
        Public Function BeginPOServiceDetail(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceDetail", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair this only with an IAsyncResult from BeginPOServiceDetail. Passing one from another
        ''' call makes EndInvoke throw.
        ''' </summary>
        Public Function EndPOServiceDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a PO category service. Its ID is in/out, so the caller's variable is replaced by
        ''' whatever ID the reply carries, and the eight Boolean and integer settings are sent as
        ''' given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceSave(ByVal strAccessCode As String, ByRef lngPOCategoryServiceID As Long, ByVal lngPOCategoryID As Long, ByVal strService As String, ByVal intServiceTypeID As Integer, ByVal bolBulkSerial As Boolean, ByVal bolTime As Boolean, ByVal bolCost As Boolean, ByVal bolOccurrences As Boolean, ByVal bolRepairTicket As Boolean, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal bolIsActive As Boolean)
            ' The Boolean flags sit between strService and strMessage in a fixed order. Swapping
            ' two of them in the array would silently send each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("POServiceSave", New Object() {strAccessCode, lngPOCategoryServiceID, lngPOCategoryID, strService, intServiceTypeID, bolBulkSerial, bolTime, bolCost, bolOccurrences, bolRepairTicket, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername, bolIsActive})
            ' A Sub has no return value, so the outputs start at index 0. A reply of {42, "Saved"}
            ' sets lngPOCategoryServiceID to 42 and strMessage to "Saved".
            lngPOCategoryServiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngPOCategoryServiceID and strMessage are sent by value here. Read the ID the service
        ''' assigns through EndPOServiceSave, not from the variable passed in.
        ''' </summary>
        Public Function BeginPOServiceSave(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByVal lngPOCategoryID As Long, ByVal strService As String, ByVal intServiceTypeID As Integer, ByVal bolBulkSerial As Boolean, ByVal bolTime As Boolean, ByVal bolCost As Boolean, ByVal bolOccurrences As Boolean, ByVal bolRepairTicket As Boolean, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal bolIsActive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceSave", New Object() {strAccessCode, lngPOCategoryServiceID, lngPOCategoryID, strService, intServiceTypeID, bolBulkSerial, bolTime, bolCost, bolOccurrences, bolRepairTicket, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername, bolIsActive}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes both outputs back from the completed call, in the same slot order as
        ''' POServiceSave.
        ''' </summary>
        Public Sub EndPOServiceSave(ByVal asyncResult As System.IAsyncResult, ByRef lngPOCategoryServiceID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngPOCategoryServiceID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a PO category service by ID. The only output is the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceDelete(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("POServiceDelete", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value and strMessage as the only ByRef parameter, the message is at
            ' index 0 here, not index 1 as in the table-returning calls.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is sent by value, and the service's message for the delete is read back in
        ''' EndPOServiceDelete.
        ''' </summary>
        Public Function BeginPOServiceDelete(ByVal strAccessCode As String, ByVal lngPOCategoryServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceDelete", New Object() {strAccessCode, lngPOCategoryServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses index 0 for the message, for the same reason as POServiceDelete.
        ''' </summary>
        Public Sub EndPOServiceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Lists the locations of one PO category service. The ID parameter has no type prefix, and
        ''' in the wrapped style its name becomes the element name, so keep it as it stands unless
        ''' the service changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceLocationList(ByVal strAccessCode As String, ByVal POCategoryServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The argument order is access code, ID, message, module, page, user, the same as
            ' POServiceDetail.
            Dim results() As Object = Me.Invoke("POServiceLocationList", New Object() {strAccessCode, POCategoryServiceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for POServiceLocationList. It uses the same parameter names and
        ''' order as the synchronous method.
        ''' </summary>
        Public Function BeginPOServiceLocationList(ByVal strAccessCode As String, ByVal POCategoryServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceLocationList", New Object() {strAccessCode, POCategoryServiceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the location table at index 0 and sets the message from index 1.
        ''' </summary>
        Public Function EndPOServiceLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves one service-location row. The start and end dates travel as strings with no
        ''' client-side parsing, so their format must match what the service accepts.
        ''' dblPricingModelValue is typed Decimal and keeps exact digits such as 12.50.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceLocationSave(ByVal strAccessCode As String, ByVal lngPOCategoryServiceLocationID As Long, ByVal lngPOCategoryServiceID As Long, ByVal intLocationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngPricingModelID As Long, ByVal dblPricingModelValue As Decimal, ByVal bolUseRTI As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Thirteen arguments are sent in signature order. The location ID is Integer while the
            ' other IDs are Long, and each is serialized with its own XML type.
            Dim results() As Object = Me.Invoke("POServiceLocationSave", New Object() {strAccessCode, lngPOCategoryServiceLocationID, lngPOCategoryServiceID, intLocationID, strStartDate, strEndDate, lngPricingModelID, dblPricingModelValue, bolUseRTI, strMessage, strModuleName, strPageName, strUsername})
            ' This Sub returns no ID, so the message is the only output and sits at index 0. A
            ' caller that needs the saved row's ID must fetch it another way, for example through
            ' POServiceLocationList.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start for POServiceLocationSave. strMessage is sent by value, and its
        ''' returned text is read in EndPOServiceLocationSave.
        ''' </summary>
        Public Function BeginPOServiceLocationSave(ByVal strAccessCode As String, ByVal lngPOCategoryServiceLocationID As Long, ByVal lngPOCategoryServiceID As Long, ByVal intLocationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngPricingModelID As Long, ByVal dblPricingModelValue As Decimal, ByVal bolUseRTI As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceLocationSave", New Object() {strAccessCode, lngPOCategoryServiceLocationID, lngPOCategoryServiceID, intLocationID, strStartDate, strEndDate, lngPricingModelID, dblPricingModelValue, bolUseRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, matching POServiceLocationSave.
        ''' </summary>
        Public Sub EndPOServiceLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one service-location row by lngPOServiceLocationID. That parameter name also
        ''' fixes the XML element name sent to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub POServiceLocationDelete(ByVal strAccessCode As String, ByVal lngPOServiceLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("POServiceLocationDelete", New Object() {strAccessCode, lngPOServiceLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The only output is the message, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start for POServiceLocationDelete, with identical argument order.
        ''' </summary>
        Public Function BeginPOServiceLocationDelete(ByVal strAccessCode As String, ByVal lngPOServiceLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceLocationDelete", New Object() {strAccessCode, lngPOServiceLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete and copies the message back.
        ''' </summary>
        Public Sub EndPOServiceLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no filter beyond the access code and the module, page and user context. Which
        ''' services come back is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceListExpense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceListExpense(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Same five-argument shape as PricingModelList: table at index 0, message at index 1.
            Dim results() As Object = Me.Invoke("POServiceListExpense", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for POServiceListExpense.
        ''' </summary>
        Public Function BeginPOServiceListExpense(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceListExpense", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from the completed call and sets strMessage from index 1.
        ''' </summary>
        Public Function EndPOServiceListExpense(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as POServiceListExpense but calls a separate operation, so the two lists may
        ''' return different rows for the same arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceListIncome", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceListIncome(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Table at index 0, message at index 1.
            Dim results() As Object = Me.Invoke("POServiceListIncome", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for POServiceListIncome.
        ''' </summary>
        Public Function BeginPOServiceListIncome(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceListIncome", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from the completed call and sets strMessage from index 1.
        ''' </summary>
        Public Function EndPOServiceListIncome(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here strUsername comes before strPageName, unlike every other operation in this class.
        ''' Callers that pass arguments by position must follow this order, or the user and page
        ''' values are sent swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POServiceListByCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POServiceListByCategory(ByVal strAccessCode As String, ByVal intPOCategoryID As Integer, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The array mirrors that parameter order. Since the elements are named after the
            ' parameters, keeping the array and the signature in step matters more than matching
            ' the other methods.
            Dim results() As Object = Me.Invoke("POServiceListByCategory", New Object() {strAccessCode, intPOCategoryID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps the same user-before-page order.
        ''' </summary>
        Public Function BeginPOServiceListByCategory(ByVal strAccessCode As String, ByVal intPOCategoryID As Integer, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POServiceListByCategory", New Object() {strAccessCode, intPOCategoryID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index 0 and sets the message from index 1.
        ''' </summary>
        Public Function EndPOServiceListByCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists approved purchase orders for one preferred location ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderApprovedListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderApprovedListByLocation(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six arguments in the common order. The table and message come back at indexes 0 and
            ' 1.
            Dim results() As Object = Me.Invoke("PurchaseOrderApprovedListByLocation", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for PurchaseOrderApprovedListByLocation.
        ''' </summary>
        Public Function BeginPurchaseOrderApprovedListByLocation(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderApprovedListByLocation", New Object() {strAccessCode, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes that call. A fault from the service is thrown from EndInvoke here rather than
        ''' from the Begin call.
        ''' </summary>
        Public Function EndPurchaseOrderApprovedListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the purchase order ID as Integer, not Long as elsewhere. A Long ID above
        ''' Integer.MaxValue cannot be passed without an explicit narrowing conversion, which would
        ''' overflow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemOpenList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderItemOpenList(ByVal strAccessCode As String, ByVal intPOID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Table at index 0, message at index 1.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemOpenList", New Object() {strAccessCode, intPOID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for PurchaseOrderItemOpenList, with the same Integer ID.
        ''' </summary>
        Public Function BeginPurchaseOrderItemOpenList(ByVal strAccessCode As String, ByVal intPOID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderItemOpenList", New Object() {strAccessCode, intPOID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from the completed call and sets strMessage from index 1.
        ''' </summary>
        Public Function EndPurchaseOrderItemOpenList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches settings for one PO item, in the context of a preferred location ID sent
        ''' alongside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderItemSettings(ByVal strAccessCode As String, ByVal lngPOItemID As Long, ByVal lngPreferredLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The item ID and location ID are sent in that order, ahead of the message and context
            ' strings.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemSettings", New Object() {strAccessCode, lngPOItemID, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for PurchaseOrderItemSettings.
        ''' </summary>
        Public Function BeginPurchaseOrderItemSettings(ByVal strAccessCode As String, ByVal lngPOItemID As Long, ByVal lngPreferredLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderItemSettings", New Object() {strAccessCode, lngPOItemID, lngPreferredLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes PurchaseOrderItemSettings. As in every End method here, CType to DataTable
        ''' throws InvalidCastException if index 0 holds some other object.
        ''' </summary>
        Public Function EndPurchaseOrderItemSettings(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

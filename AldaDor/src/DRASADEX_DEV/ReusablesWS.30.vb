' Client proxy calls to a SOAP web service that lists, reads, saves and deletes the expense,
' income, rule and location records of a contract template. Each operation comes in up to three
' forms: a synchronous method that blocks inside Invoke, and a Begin/End pair built on
' BeginInvoke/EndInvoke, where the IAsyncResult from Begin must be handed to the matching End.
' Arguments are packed into an object array in the service's exact parameter order, and the reply
' comes back as an object array holding the return value first, then each ByRef value in
' declaration order. Every call also carries an access code, user name, module name and page name,
' and the message string goes out with the request and comes back with the reply. Option Strict
' Off allows implicit narrowing, but every reply value is converted here with an explicit CType.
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
        ''' Starts the expense save without blocking the caller. The message is a plain ByVal input
        ''' here; the service's reply value for it can only be read through
        ''' EndContractTemplateExpenseSave. callback runs when the reply arrives, and asyncState is
        ''' handed back through IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginContractTemplateExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order is the order on the wire. Here strMessage sits between strUserName
            ' and strModuleName, so moving or inserting an element shifts every later value into
            ' the wrong service parameter without any compile error.
            Return Me.BeginInvoke("ContractTemplateExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the save started by BeginContractTemplateExpenseSave and waits if the reply has
        ''' not arrived yet. A SOAP fault or transport failure raised during the call surfaces here
        ''' as an exception, not in the Begin call.
        ''' </summary>
        Public Function EndContractTemplateExpenseSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' The reply array holds only the return value and the ByRef outputs, never the 27
            ' request values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 because index 0 holds the Boolean result. A missing
            ' message converts to Nothing.
            strMessage = CType(results(1),String)
            ' If the reply carries no value, CType(Nothing, Boolean) gives False, so the caller
            ' sees the same result as a refused save.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Binds the method to its SOAP action URI and namespaces. With document/literal wrapped
        ''' style, the arguments are serialized as child elements of a wrapper named after the
        ''' operation, so the parameter names and the action string must both match the service
        ''' description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage goes into the request as well as being read back, because a ByRef
            ' parameter travels in both directions. Whatever the caller holds before the call is
            ' sent to the service.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub with no return value, so the only reply element, the updated message,
            ' sits at index 0 rather than index 1 as in the functions. For example, a reply of
            ' {"x"} leaves strMessage equal to "x".
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The request array matches the synchronous delete element for element; only the ByRef
        ''' message becomes an input.
        ''' </summary>
        Public Function BeginContractTemplateExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is the only result of a delete, so it is read from index 0 just as in the
        ''' synchronous form. The caller has no Boolean outcome to check.
        ''' </summary>
        Public Sub EndContractTemplateExpenseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches one page of income rows for a template. The start and end record numbers, the
        ''' filter text and the sort column and direction are passed through unchanged, and the
        ''' service decides what they mean. Both the total record count and the message are ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value the caller holds and is then
            ' overwritten from the reply.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' List fetches use this layout: index 0 is the table, index 1 the total count, index 2
            ' the message. For example, a reply {table, 57, Nothing} sets intTotalRecCount to 57
            ' and strMessage to Nothing. A missing count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType(Nothing, DataTable) returns Nothing, so a reply without a table reaches the
            ' caller as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and the message are ByVal inputs here, so the caller's variables are not
        ''' updated. Their new values are returned only by EndContractTemplateIncomeListFetch.
        ''' </summary>
        Public Function BeginContractTemplateIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same reply indexes as the synchronous fetch: table at 0, count at 1, message at
        ''' 2. Both ByRef outputs are written before the table is returned.
        ''' </summary>
        Public Function EndContractTemplateIncomeListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Reads a single income record by its revenue service identifier and returns it as a
        ''' DataTable, with the message returned through ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six request elements; the message is third, matching the declared parameter order.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message because the table occupies index 0. Detail calls never
            ' return a count.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The non-blocking form of the detail read. The caller must keep the returned IAsyncResult
        ''' to collect the table from EndContractTemplateIncomeDetail.
        ''' </summary>
        Public Function BeginContractTemplateIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the detail reply if it has not arrived, then unpacks it the same way as the
        ''' synchronous call.
        ''' </summary>
        Public Function EndContractTemplateIncomeDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The income save shares the lane and pricing fields of the expense save but takes an
        ''' invoice model in place of a purchase order model. It adds fulfillment, validation,
        ''' overage, shipment and application type identifiers and has no lane type or transit days.
        ''' It returns True or False, with the message returned through ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngOrderValidationID As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The array has 30 elements, and strMessage is the 28th (index 27). Every element
            ' before it must keep its position for the wrapped serialization to match the service.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngOrderValidationID, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, strUserName, strMessage, strModuleName, strPageName})
            ' Although the message is far down the request, it is at index 1 of the reply, because
            ' the reply holds only the Boolean result and the one ByRef output.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same 30-element request as the synchronous save. The message is sent as given, and the
        ''' service's returned value is read later in EndContractTemplateIncomeSave.
        ''' </summary>
        Public Function BeginContractTemplateIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngOrderValidationID As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngOrderValidationID, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the save reply is available. Exceptions from a failed call are raised here.
        ''' </summary>
        Public Function EndContractTemplateIncomeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the reply has no message, strMessage becomes Nothing.
            strMessage = CType(results(1),String)
            ' A missing result becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes an income record. It is keyed by the same revenue service identifier that
        ''' ContractTemplateIncomeDetail takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message is sent in the request and then replaced from the reply.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' As in every delete here, the message at index 0 is the only result.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the income delete. Calling EndContractTemplateIncomeDelete with the returned
        ''' IAsyncResult is the only way to learn the message.
        ''' </summary>
        Public Function BeginContractTemplateIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion and copies the single reply value into strMessage.
        ''' </summary>
        Public Sub EndContractTemplateIncomeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pages through a template's rule rows. Its parameters and reply layout are identical to
        ''' the income and location list fetches; only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRuleListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name is both the Invoke key and the wrapper element, so it must match
            ' the name in the SOAP action attribute above.
            Dim results() As Object = Me.Invoke("ContractTemplateRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is read from index 1 and converts to 0 when absent.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2, after the table and the count.
            strMessage = CType(results(2),String)
            ' The page of rules is returned as a DataTable, or Nothing if the reply has none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef count and message of the synchronous form become ByVal inputs here; their
        ''' returned values come only from the End call.
        ''' </summary>
        Public Function BeginContractTemplateRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the count and message back to the caller's variables, then returns the table,
        ''' using the same 0/1/2 layout.
        ''' </summary>
        Public Function EndContractTemplateRuleListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Reads one rule record by rule identifier. The operation name is the plural "Rules",
        ''' unlike ContractTemplateRuleListFetch, and it must be kept exactly as the service names
        ''' it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRulesDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six request elements, in the order of the declared parameters.
            Dim results() As Object = Me.Invoke("ContractTemplateRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 and the table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the rule detail read without waiting for the reply.
        ''' </summary>
        Public Function BeginContractTemplateRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the finished reply with the same indexes as the synchronous detail call.
        ''' </summary>
        Public Function EndContractTemplateRulesDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a rule from two identifiers, a condition and flag type, and eight Boolean
        ''' switches. The rule and template identifiers are declared Integer here, while the rest of
        ''' the class uses Long; each declared type decides how the value is serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRulesSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intTemplateID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' 17 request elements with strMessage 15th (index 14). The eight Boolean values must
            ' stay in this exact sequence, because swapping two of them would still compile and
            ' serialize.
            Dim results() As Object = Me.Invoke("ContractTemplateRulesSave", New Object() {strAccessCode, intContractRuleID, intTemplateID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, strUserName, strMessage, strModuleName, strPageName})
            ' The reply is again just the Boolean result and the message, at indexes 0 and 1.
            strMessage = CType(results(1),String)
            ' A missing result becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same 17-element array as the synchronous rule save; callback and asyncState are passed
        ''' straight through to BeginInvoke.
        ''' </summary>
        Public Function BeginContractTemplateRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intTemplateID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRulesSave", New Object() {strAccessCode, intContractRuleID, intTemplateID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the rule save. It returns the Boolean result and sets the message, or raises
        ''' whatever exception the call produced.
        ''' </summary>
        Public Function EndContractTemplateRulesSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes a rule by the same rule identifier used by ContractTemplateRulesDetail. There is
        ''' no return value, only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRulesDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The current message travels to the service along with the identifier and the caller
            ' details.
            Dim results() As Object = Me.Invoke("ContractTemplateRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            ' The single reply element at index 0 is the updated message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking rule delete; the message is an input only.
        ''' </summary>
        Public Function BeginContractTemplateRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the delete and sets strMessage from index 0.
        ''' </summary>
        Public Sub EndContractTemplateRulesDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pages through a template's location rows with the shared list-fetch parameters and reply
        ''' layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' As in the other list fetches, the count and message are sent with their current
            ' values before being overwritten.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count converts to 0 and the message to Nothing when the reply omits them.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table at index 0 may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the location page fetch. The count and message passed here are only request
        ''' values.
        ''' </summary>
        Public Function BeginContractTemplateLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the count from index 1 and the message from index 2 into the caller's variables,
        ''' then returns the table from index 0.
        ''' </summary>
        Public Function EndContractTemplateLocationListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Reads a single location record by its contract location identifier, returning a
        ''' DataTable and the message through ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six request elements, with the message third as declared.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message; index 0 holds the table.
            strMessage = CType(results(1),String)
            ' A reply without a table returns Nothing to the caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

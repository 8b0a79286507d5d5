' Wraps calls to a remote SOAP web service for contract template records (expense deletes, income,
' rule and location lists, details, saves and deletes) as ordinary Visual Basic methods. Most
' operations appear as a blocking method carrying the SOAP attribute, plus a Begin/End pair that
' runs the same call asynchronously through BeginInvoke and EndInvoke. Each method packs its
' arguments into an object array in parameter order, and the inherited SoapHttpClientProtocol
' serializes them as literal, wrapped XML. The reply comes back as an object array holding the
' return value first and then each ByRef parameter in declaration order. The methods share no
' state of their own beyond the connection settings inherited from the base class, such as its
' Url.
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
        ''' Starts the delete without blocking and returns an IAsyncResult that must later be handed
        ''' to EndContractTemplateExpenseDelete, either from the callback or after waiting on the
        ''' result's handle, to get the outcome and see any fault.
        ''' </summary>
        Public Function BeginContractTemplateExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match a method of this class that carries the SOAP
            ' attribute, because BeginInvoke looks up the serialization metadata by that name.
            ' Renaming that method without changing this string would make the call fail.
            ' strMessage is sent in the request even though the caller only reads its new value
            ' back in the End method.
            Return Me.BeginInvoke("ContractTemplateExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the exact IAsyncResult from BeginContractTemplateExpenseDelete. EndInvoke
        ''' blocks until the reply arrives and rethrows any SOAP fault or transport error from the
        ''' call.
        ''' </summary>
        Public Sub EndContractTemplateExpenseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The operation returns nothing, so the array holds only the ByRef outputs, and the
            ' first slot is already the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType of Nothing to String gives Nothing, so an absent message element leaves
            ' strMessage as Nothing rather than an empty string.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The attribute gives the SOAP action and the request and response namespaces. Literal use
        ''' with Wrapped style places every parameter as a child element of a single element named
        ''' after the operation, so parameter names and order shape the XML the server reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their current values go out in the
            ' request and their replies come back. The positional array must list arguments in
            ' exactly the signature's order, because Invoke maps them to the parameters by
            ' position.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array is laid out as return value, then ByRef parameters in declaration
            ' order: results(0) is the table, results(1) the total count, results(2) the message.
            ' If the count element deserialized to Nothing, CType yields 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returned last, after both ByRef values are set, so the caller sees the count and
            ' message even when the table is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef count and message of the blocking version become ByVal here. Their values are
        ''' only sent, and the updated values are read back through
        ''' EndContractTemplateIncomeListFetch.
        ''' </summary>
        Public Function BeginContractTemplateIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order matches the blocking ContractTemplateIncomeListFetch, whose attribute
            ' supplies the metadata that BeginInvoke looks up by this name.
            Return Me.BeginInvoke("ContractTemplateIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-slot array as the blocking version. Passing an IAsyncResult from
        ''' a different Begin method makes EndInvoke throw instead of mixing up replies.
        ''' </summary>
        Public Function EndContractTemplateIncomeListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total count and index 2 the message. Swapping these would throw an
            ' invalid cast on the count, since the message is text.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one income record by its id, with the message reported back through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only strMessage is ByRef here, so the reply array has two slots: the table and the
            ' message.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' results(1) is the message because results(0) is reserved for the function's return
            ' value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal in the async start. Its value is sent, and the reply message is read
        ''' in EndContractTemplateIncomeDetail.
        ''' </summary>
        Public Function BeginContractTemplateIncomeDetail(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeDetail", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives, rethrows any fault raised during the call, then unpacks
        ''' the same two slots as the blocking version.
        ''' </summary>
        Public Function EndContractTemplateIncomeDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the full income record as separate scalar parameters: ids, quantity, pricing
        ''' value, and origin and destination city, state, zip and country. The Boolean reply and
        ''' the message come back together. Every parameter becomes its own XML element in
        ''' declaration order inside the wrapper, so adding or reordering parameters changes the
        ''' request the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngOrderValidationID As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The 30 values must stay in signature order, ending with strUserName, strMessage,
            ' strModuleName and strPageName. Here the message sits between the user name and the
            ' module name, unlike the detail and delete calls, where the user name comes last.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngOrderValidationID, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, strUserName, strMessage, strModuleName, strPageName})
            ' Only strMessage is ByRef, so the reply array holds the Boolean at 0 and the message
            ' at 1.
            strMessage = CType(results(1),String)
            ' CType of Nothing to Boolean gives False, so a missing result element reads as a
            ' failed save.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Mirrors the blocking save argument for argument. Any parameter added to one must be
        ''' added at the same position in the other, or BeginInvoke's parameter array will not line
        ''' up with the metadata.
        ''' </summary>
        Public Function BeginContractTemplateIncomeSave(ByVal strAccessCode As String, ByVal lngContractIncomeID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngInvoiceModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngOrderFulfillmentModelID As Long, ByVal lngOrderValidationID As Long, ByVal lngOrderOverageID As Long, ByVal lngShipmentModelID As Long, ByVal lngApplicationTypeID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeSave", New Object() {strAccessCode, lngContractIncomeID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngInvoiceModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngOrderFulfillmentModelID, lngOrderValidationID, lngOrderOverageID, lngShipmentModelID, lngApplicationTypeID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the save reply the same way as the blocking method: Boolean at 0, message at 1.
        ''' </summary>
        Public Function EndContractTemplateIncomeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sub version: the operation has no return value, so the caller sees the outcome only
        ''' through strMessage or a thrown SOAP exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateIncomeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' With no return value, the array contains only ByRef outputs. The single message
            ' therefore sits at index 0 here, not at index 1 as in the Function-style calls.
            Dim results() As Object = Me.Invoke("ContractTemplateIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 is correct only because this is a Sub. Turning it into a Function would
            ' shift the message to index 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the income delete in the background. The message value passed here is only sent,
        ''' and the reply message comes from EndContractTemplateIncomeDelete.
        ''' </summary>
        Public Function BeginContractTemplateIncomeDelete(ByVal strAccessCode As String, ByVal lngContractRevenueServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateIncomeDelete", New Object() {strAccessCode, lngContractRevenueServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like the blocking Sub, it reads the message from index 0 of the one-slot reply.
        ''' </summary>
        Public Sub EndContractTemplateIncomeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged list of rules for one template, with the same shape as the income list. It takes
        ''' start and end record numbers, a filter string and a sort column and direction, and
        ''' returns a table, a total count and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRuleListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same positional layout as the income list, so the reply arrays of the two calls are
            ' unpacked identically.
            Dim results() As Object = Me.Invoke("ContractTemplateRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As with the other list fetches, the count and message are ByVal inputs here and are read
        ''' back through the matching End method.
        ''' </summary>
        Public Function BeginContractTemplateRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Count at 1 and message at 2, with the table at 0, exactly as in the blocking rule list.
        ''' </summary>
        Public Function EndContractTemplateRuleListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the singular name ContractRuleID for one rule record; the reply layout is table
        ''' then message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRulesDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Two reply slots: table at 0, message at 1.
            Dim results() As Object = Me.Invoke("ContractTemplateRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same arguments as ContractTemplateRulesDetail, with strMessage sent by value.
        ''' </summary>
        Public Function BeginContractTemplateRulesDetail(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRulesDetail", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the detail reply is in and rethrows any fault, then returns the table and
        ''' sets the message.
        ''' </summary>
        Public Function EndContractTemplateRulesDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a rule from ids plus eight Boolean flags. The rule and template ids are Integer
        ''' here while the condition and flag-type ids are Long, and those types decide how each
        ''' value is written to the XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRulesSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intTemplateID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The eight Boolean flags must keep their exact order. Since they share one type,
            ' swapping two would still compile but would set the wrong flags on the server.
            Dim results() As Object = Me.Invoke("ContractTemplateRulesSave", New Object() {strAccessCode, intContractRuleID, intTemplateID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Argument list identical to the blocking rule save. Keep both in step when the service
        ''' contract changes.
        ''' </summary>
        Public Function BeginContractTemplateRulesSave(ByVal strAccessCode As String, ByVal intContractRuleID As Integer, ByVal intTemplateID As Integer, ByVal lngContractRuleConditionID As Long, ByVal lngFlagTypeID As Long, ByVal bolAutoReceive As Boolean, ByVal bolAllowPartSpecific As Boolean, ByVal bolAutoConfirm As Boolean, ByVal bolShowFlagList As Boolean, ByVal bolShipFlaggedRTIs As Boolean, ByVal bolExemptFromOrders As Boolean, ByVal bolAllowCMCToCMC As Boolean, ByVal bolAllowEverything As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRulesSave", New Object() {strAccessCode, intContractRuleID, intTemplateID, lngContractRuleConditionID, lngFlagTypeID, bolAutoReceive, bolAllowPartSpecific, bolAutoConfirm, bolShowFlagList, bolShipFlaggedRTIs, bolExemptFromOrders, bolAllowCMCToCMC, bolAllowEverything, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boolean at 0 and message at 1; a missing Boolean becomes False through CType.
        ''' </summary>
        Public Function EndContractTemplateRulesSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sub delete of one rule by id; any failure arrives as an exception or as text in
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateRulesDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Reply holds only the message, at index 0, because the operation returns nothing.
            Dim results() As Object = Me.Invoke("ContractTemplateRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Background start for the rule delete; pair it with EndContractTemplateRulesDelete on the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function BeginContractTemplateRulesDelete(ByVal strAccessCode As String, ByVal lngContractRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateRulesDelete", New Object() {strAccessCode, lngContractRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single message slot, index 0, after EndInvoke returns.
        ''' </summary>
        Public Sub EndContractTemplateRulesDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged location list for a template, with the same parameter shape and reply layout as
        ''' the income and rule lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Total count returns at 1 and message at 2. The incoming intTotalRecCount value is
            ' sent as well, since it is a ByRef input.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message are passed by value here and are meant to be read back from
        ''' EndContractTemplateLocationListFetch.
        ''' </summary>
        Public Function BeginContractTemplateLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same three-slot unpacking as the blocking location list.
        ''' </summary>
        Public Function EndContractTemplateLocationListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one location record by its id; the message returns through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Reply array: table at 0, message at 1.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the location detail call; its arguments match the blocking version one for one.
        ''' </summary>
        Public Function BeginContractTemplateLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks on the matching IAsyncResult and rethrows faults before unpacking table and
        ''' message.
        ''' </summary>
        Public Function EndContractTemplateLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a location record. Marking the auto-receive days and hours with IsNullable=true
        ''' makes XmlSerializer write an empty value as an element flagged nil, not drop it, so the
        ''' server can tell "no value" apart from 0. The seven ship-day flags run from Sunday to
        ''' Saturday.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intTemplateID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveDays As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Nullable values are boxed as-is, so an empty intAutoReceiveDays travels as Nothing.
            ' The ship-day flags must stay in Sunday-to-Saturday order, because Invoke matches
            ' them by position only.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationSave", New Object() {strAccessCode, intContractLocationID, intTemplateID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so the message is at 1 and the Boolean result at 0.
            strMessage = CType(results(1),String)
            ' A reply missing the result element turns into False through CType, the same as an
            ' explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace

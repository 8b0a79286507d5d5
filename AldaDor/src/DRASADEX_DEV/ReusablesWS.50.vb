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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderFulfillmentModelsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderFulfillmentModelsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The string passed to Invoke must equal this method's name. The proxy reads the SOAP
            ' action, namespaces and parameter layout from the attribute on the method with that
            ' name, so renaming one without the other fails at run time.
            Dim results() As Object = Me.Invoke("OrderFulfillmentModelsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is assigned only after Invoke returns. On a SOAP fault or network error
            ' the exception propagates and strMessage keeps the value the caller passed in.
            strMessage = CType(results(1),String)
            ' A response that carries no table yields Nothing here, not an empty DataTable, so
            ' callers have to handle Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderFulfillmentModelsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal in the Begin form because its value is only sent. The message
            ' the service returns is read through EndOrderFulfillmentModelsList. The name string
            ' must match the synchronous method, whose attribute supplies the call metadata.
            Return Me.BeginInvoke("OrderFulfillmentModelsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderFulfillmentModelsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Faults and transport errors from the asynchronous call are raised here, when
            ' EndInvoke runs, not in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the service's message because index 0 is kept for the returned table
            ' and strMessage is the only ByRef output of this operation. The synchronous
            ' OrderFulfillmentModelsList reads the same layout.
            strMessage = CType(results(1),String)
            ' The message is written on the line above, before this cast runs. If results(0) is
            ' not a DataTable and CType throws, the caller's strMessage already holds the text
            ' from the response.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SafetyStockList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SafetyStockList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameter order and result layout as OrderFulfillmentModelsList. Only the
            ' operation name differs, and it must stay equal to the method name.
            Dim results() As Object = Me.Invoke("SafetyStockList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a response array of {table, "done"} sets strMessage to "done" here and
            ' returns the table on the next line. The strMessage value the caller sent has no
            ' effect on what is read back.
            strMessage = CType(results(1),String)
            ' Returns the instance read from the response as it is. The proxy does not copy,
            ' filter or check its rows, so any rules about rows or columns belong to the service.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSafetyStockList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller gets back only the IAsyncResult. The table and the message exist only
            ' after EndSafetyStockList is called with this same object.
            Return Me.BeginInvoke("SafetyStockList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSafetyStockList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' If the response has not arrived yet, EndInvoke waits for it. Calling
            ' EndSafetyStockList straight after BeginSafetyStockList therefore behaves like the
            ' synchronous SafetyStockList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The index rule is the same as in the synchronous form: 0 is the table and 1 is the
            ' only ByRef string.
            strMessage = CType(results(1),String)
            ' Nothing here means the response carried no table. The caller's message was still
            ' updated on the line above.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderValidationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderValidationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The five entries follow the signature exactly: access code, message, module, page,
            ' user. Each entry is sent under the parameter at the same position, so this list and
            ' the signature have to change together.
            Dim results() As Object = Me.Invoke("OrderValidationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The caller's outgoing text is replaced without condition by whatever sits at index
            ' 1. A caller that still needs its original text must keep its own copy before
            ' calling.
            strMessage = CType(results(1),String)
            ' Callers should test for Nothing before reading Rows, as with the other list
            ' operations.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderValidationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the exchange finishes. asyncState comes back as the
            ' IAsyncResult's AsyncState, which lets one handler tell several pending calls apart.
            Return Me.BeginInvoke("OrderValidationList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderValidationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waiting and error reporting both happen here. A callback that wants the table has to
            ' call EndOrderValidationList itself, because nothing is handed to it directly.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is copied out before the table, matching the order in
            ' OrderValidationList.
            strMessage = CType(results(1),String)
            ' The table is cast from index 0 and returned to the code that ended the call.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderOveragesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderOveragesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request has the same five-argument shape as the other list operations, so the
            ' service receives the same element names in the same order. Only the operation name
            ' changes.
            Dim results() As Object = Me.Invoke("OrderOveragesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1, the slot after the return value, because
            ' strMessage is the only ByRef parameter of this operation.
            strMessage = CType(results(1),String)
            ' The table from index 0 is returned. The caller cannot tell an empty result from a
            ' missing one except by checking for Nothing against zero rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderOveragesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The arguments are captured when this call is made. Changing the caller's variables
            ' afterwards does not alter the request already started.
            Return Me.BeginInvoke("OrderOveragesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrderOveragesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any fault raised while the request was outstanding is thrown from this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The ByRef strMessage of the End method is the only route by which the service's
            ' message reaches an asynchronous caller.
            strMessage = CType(results(1),String)
            ' The returned table is the same object the response was read into.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array matches the five-parameter signature of ShipmentModelList.
            Dim results() As Object = Me.Invoke("ShipmentModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message, in the same layout as every other method here with a single
            ' ByRef string.
            strMessage = CType(results(1),String)
            ' The table is returned to the caller. A cast failure at this point throws
            ' InvalidCastException after the message has already been set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Once this call returns, the request is in flight. EndShipmentModelList must be
            ' called to collect its table and any error.
            Return Me.BeginInvoke("ShipmentModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the ShipmentModelList response is available.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is written back through the ByRef parameter before the return.
            strMessage = CType(results(1),String)
            ' The table is cast from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningSKUPlanningDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandPlanningSKUPlanningDetail(ByVal strAccessCode As String, ByVal strPeriod As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage goes fifth in the array, after the period, SKU and location, matching its
            ' place in the signature.
            Dim results() As Object = Me.Invoke("DemandPlanningSKUPlanningDetail", New Object() {strAccessCode, strPeriod, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef in this operation, so it is read from index 1 even though
            ' it is the fifth request parameter.
            strMessage = CType(results(1),String)
            ' The table still sits at index 0, ahead of the message, whatever position strMessage
            ' has among the request parameters.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDemandPlanningSKUPlanningDetail(ByVal strAccessCode As String, ByVal strPeriod As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intSKUID and intLocationID are boxed as Integer inside the Object array. Their
            ' runtime type is what the proxy writes, so both IDs must stay Integer to match the
            ' synchronous signature.
            Return Me.BeginInvoke("DemandPlanningSKUPlanningDetail", New Object() {strAccessCode, strPeriod, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDemandPlanningSKUPlanningDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the DemandPlanningSKUPlanningDetail response and raises any error
            ' that occurred during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Even though strMessage is the fifth request argument, it is the only ByRef output,
            ' so it comes back at index 1.
            strMessage = CType(results(1),String)
            ' The detail table is returned. It is Nothing if the response carried no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ReportCenterList uses the common five-parameter layout with no ID argument.
            Dim results() As Object = Me.Invoke("ReportCenterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes from index 1 and replaces the value the caller sent.
            strMessage = CType(results(1),String)
            ' The list table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginReportCenterList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends strMessage by value. Its returned text is only available from
            ' EndReportCenterList.
            Return Me.BeginInvoke("ReportCenterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReportCenterList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the response and throws on a fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 1 of the asynchronous result, the same slot as in the
            ' synchronous call.
            strMessage = CType(results(1),String)
            ' The table is cast and returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterDetails(ByVal strAccessCode As String, ByVal lngReportCenterID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngReportCenterID is a Long while the DemandPlanning IDs are Integer. The VB type
            ' decides the XML schema type the proxy writes, so it has to stay as the service
            ' declares it.
            Dim results() As Object = Me.Invoke("ReportCenterDetails", New Object() {strAccessCode, lngReportCenterID, strMessage, strModuleName, strPageName, strUserName})
            ' lngReportCenterID is an input only, so the outputs keep the two-slot layout: 0 is
            ' the table and 1 is the message.
            strMessage = CType(results(1),String)
            ' The details table is returned. The proxy does not check that it relates to the ID
            ' that was sent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginReportCenterDetails(ByVal strAccessCode As String, ByVal lngReportCenterID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngReportCenterID is boxed as Long in the array. The proxy writes it with the type
            ' of the synchronous ReportCenterDetails parameter, so the two declarations have to
            ' agree.
            Return Me.BeginInvoke("ReportCenterDetails", New Object() {strAccessCode, lngReportCenterID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReportCenterDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the output array for the ReportCenterDetails call that this
            ' IAsyncResult refers to.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message at index 1 is written back to the caller.
            strMessage = CType(results(1),String)
            ' The details table at index 0 is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationList(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' strUsername comes before strPageName in this call only. Array positions map to the
            ' signature's parameters, so swapping the two entries would send each value under the
            ' other element name.
            Dim results() As Object = Me.Invoke("SKUContractLocationList", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strUsername, strPageName})
            ' strMessage is the third request argument but the only ByRef one, so it is read from
            ' index 1 regardless of where strUsername and strPageName sit.
            strMessage = CType(results(1),String)
            ' The location table for lngSKUID is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUContractLocationList(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the same strUsername-before-strPageName order as
            ' SKUContractLocationList. Callers switching between the two forms must pass the
            ' arguments in that order.
            Return Me.BeginInvoke("SKUContractLocationList", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUContractLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the SKUContractLocationList reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message from index 1 replaces the caller's value.
            strMessage = CType(results(1),String)
            ' The table is cast and returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURepairAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURepairAll(ByRef objSystemAuditModel As SystemAuditModel, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngFlagTypeID As Long)
            ' This operation is a Sub with no return value, so results(0) is the first ByRef
            ' parameter rather than a table.
            Dim results() As Object = Me.Invoke("SKURepairAll", New Object() {objSystemAuditModel, lngSKUID, lngLocationID, lngFlagTypeID})
            ' The caller's reference is replaced by the object read from the response. Other
            ' references to the instance that was sent do not see the service's changes.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURepairAll(ByVal objSystemAuditModel As SystemAuditModel, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngFlagTypeID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The audit model is sent by value in this form. The copy the service returns is only
            ' available through EndSKURepairAll.
            Return Me.BeginInvoke("SKURepairAll", New Object() {objSystemAuditModel, lngSKUID, lngLocationID, lngFlagTypeID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURepairAll(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            ' Only the audit model is read back from this response. The three Long IDs that
            ' BeginSKURepairAll sent are inputs only and do not come back.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in SKURepairAll, index 0 is the returned audit model because the operation has no
            ' return value.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScanSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScanSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strSKUID As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' The array carries every parameter, ByRef ones included, in signature order.
            ' intTotalRows and strMessage are sent with whatever values the caller passed in.
            Dim results() As Object = Me.Invoke("ScanSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strSKUID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' Invoke returns the return value first, then each ByRef parameter in declaration
            ' order. Here index 0 is the table, 1 is intTotalRows and 2 is strMessage, so
            ' reordering the ByRef parameters in the signature shifts these indexes.
            intTotalRows = CType(results(1),Integer)
            ' strMessage is the second ByRef output, so it is taken from index 2. With a response
            ' of {table, 120, "ok"}, intTotalRows becomes 120 on the line above and strMessage
            ' becomes "ok" here.
            strMessage = CType(results(2),String)
            ' The table is returned last, after both ByRef values are set. If the cast fails, the
            ' caller still has the count and the message.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginScanSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strSKUID As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRows and strMessage are passed by value here. Their returned values come
            ' only from EndScanSummary.
            Return Me.BeginInvoke("ScanSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strSKUID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndScanSummary(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the ScanSummary response. Faults surface here rather than in
            ' BeginScanSummary.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result layout is the same as in ScanSummary: 0 is the table, 1 the total rows, 2
            ' the message.
            intTotalRows = CType(results(1),Integer)
            ' The message is read from index 2, after the count at index 1.
            strMessage = CType(results(2),String)
            ' The table is returned. Its row count is independent of intTotalRows, and the proxy
            ' does not compare the two.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActionByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActionByLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strAction As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' The request has the same layout as ScanSummary, with strAction in place of strSKUID.
            ' intTotalRows comes back from the service alongside the page bounded by intStartRec
            ' and intEndRec.
            Dim results() As Object = Me.Invoke("ActionByLocation", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strAction, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' The count replaces the caller's value. For example, a request for records 1 to 25
            ' can come back with intTotalRows 240. The proxy passes intStartRec and intEndRec
            ' through unchanged and does not check that the start is not after the end.
            intTotalRows = CType(results(1),Integer)
            ' The message is read from index 2, the second ByRef output, as in ScanSummary.
            strMessage = CType(results(2),String)
            ' The table is returned after both outputs are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginActionByLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strAction As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRows and strMessage are sent by value here. Their updated values are
            ' available only through EndActionByLocation.
            Return Me.BeginInvoke("ActionByLocation", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strAction, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndActionByLocation(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the ActionByLocation reply and throws any fault it carried.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The total row count is read from index 1.
            intTotalRows = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned after the two ByRef outputs are set, the same order as in the
            ' synchronous form.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScanSummaryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScanSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Unlike ScanSummary, filterDynamic comes before intTotalRows here. The array must
            ' follow this method's own signature, not the sibling's.
            Dim results() As Object = Me.Invoke("ScanSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, intSKUID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strUsername, strPageName})
            ' The ByRef outputs are still intTotalRows then strMessage, so indexes 1 and 2 match
            ' ScanSummary even though filterDynamic sits earlier in this signature.
            intTotalRows = CType(results(1),Integer)
            ' strMessage is read from index 2 because only the order of the ByRef parameters
            ' decides their slots. The position of filterDynamic among the inputs has no effect.
            strMessage = CType(results(2),String)
            ' The detail table is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginScanSummaryDetail(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array also places filterDynamic before intTotalRows, matching ScanSummaryDetail
            ' and not ScanSummary. Copying the layout from the sibling would shift every later
            ' value.
            Return Me.BeginInvoke("ScanSummaryDetail", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, intSKUID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndScanSummaryDetail(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the ScanSummaryDetail response.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The row count is read from index 1.
            intTotalRows = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned to the caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductionSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductionSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationIDs As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intPresentationTypeID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' intPresentationTypeID sits between the date range and the sort column.
            ' strLocationIDs is a single string and is sent as one value.
            Dim results() As Object = Me.Invoke("ProductionSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationIDs, strStartDate, strEndDate, intPresentationTypeID, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' intPresentationTypeID is an input only, so the output slots are the usual ones: 1 is
            ' the count and 2 is the message.
            intTotalRows = CType(results(1),Integer)
            ' The message is read from index 2 and replaces the caller's text.
            strMessage = CType(results(2),String)
            ' The summary table is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginProductionSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationIDs As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intPresentationTypeID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order matches ProductionSummary, with intPresentationTypeID seventh. The
            ' proxy sends each entry under the parameter at the same position.
            Return Me.BeginInvoke("ProductionSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationIDs, strStartDate, strEndDate, intPresentationTypeID, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndProductionSummary(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This waits for the ProductionSummary response and raises any fault it carried.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The total row count is written back from index 1.
            intTotalRows = CType(results(1),Integer)
            ' The message is written back from index 2.
            strMessage = CType(results(2),String)
            ' The table is returned. As with the other operations, callers must allow for Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

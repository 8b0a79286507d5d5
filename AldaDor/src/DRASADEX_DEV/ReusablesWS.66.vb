' Forwards calls to remote SOAP operations that list, page, load, save and delete records, and
' returns their answers as DataTable or DataSet objects. Each operation has a blocking method and
' usually a Begin/End pair. Every method packs its arguments into an object array in signature
' order and passes it to the SoapHttpClientProtocol base, which sends a wrapped document/literal
' request and returns the reply values as an object array. In that array a function's return value
' comes first, followed by each ByRef parameter in declaration order; a Sub has no return slot, so
' its first ByRef output is at index 0. A Begin method starts the request and returns at once. The
' IAsyncResult it returns must later be passed to the matching End method on the same client to
' collect the results.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV

    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Blocks until the server replies or a SOAP fault or transport error is thrown. The
        ''' attribute fixes the SOAP action and the wrapper element names, so the operation string
        ''' and the method name must stay in step with the service. strMessage is sent in the
        ''' request and then replaced by the server's value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function PurchaseOrderModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's SOAP metadata by the name string and maps the array to
            ' its parameters by position, so reordering either the array or the signature sends
            ' values under the wrong elements.
            Dim results() As Object = Me.Invoke("PurchaseOrderModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds the return value and then each ByRef parameter in order: results(0)
            ' is the table and results(1) is strMessage, the only ByRef parameter.
            strMessage = CType(results(1), String)
            ' CType passes Nothing through, so a reply without a table gives the caller Nothing
            ' rather than an empty DataTable.
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Non-blocking form of the same operation. strMessage is ByVal here because nothing can be
        ''' written back before the reply arrives, so its value is only sent. The name string points
        ''' at the blocking method, whose attribute defines the message.
        ''' </summary>
        Public Function BeginPurchaseOrderModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the reply arrives; asyncState is returned untouched through the
            ' IAsyncResult for the caller's own use.
            Return Me.BeginInvoke("PurchaseOrderModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pass the IAsyncResult from BeginPurchaseOrderModelList on this same client. The call
        ''' waits if the reply is still pending and throws any error the request hit.
        ''' </summary>
        Public Function EndPurchaseOrderModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the blocking call: the table is at index 0 and the message at
            ' index 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same shape as PurchaseOrderModelList, except for the operation name. The parameter
        ''' spelled strUsername is serialised under that exact element name, and XML names are
        ''' case-sensitive, so its spelling must match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LanePricingModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LanePricingModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LanePricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The only ByRef output is strMessage, so it is at index 1, right after the returned
            ' table.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends the same five values as the blocking call. The reply is read later by
        ''' EndLanePricingModelList.
        ''' </summary>
        Public Function BeginLanePricingModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LanePricingModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Takes the IAsyncResult from BeginLanePricingModelList and unpacks the reply with the
        ''' same indexes as the blocking method.
        ''' </summary>
        Public Function EndLanePricingModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' intContractRuleCategoryID is sent second. Because it is ByVal, it gets no slot in the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractConditionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ContractConditionList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractConditionList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' The extra input does not shift the output, so strMessage is still at index 1. Only
            ' ByRef parameters and the return value occupy reply slots.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' The category ID sits in the same position as in the blocking call, ahead of strMessage,
        ''' so both forms build the same request.
        ''' </summary>
        Public Function BeginContractConditionList(ByVal strAccessCode As String, ByVal intContractRuleCategoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractConditionList", New Object() {strAccessCode, intContractRuleCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads the table from slot 0 and the message from slot 1, as ContractConditionList does.
        ''' </summary>
        Public Function EndContractConditionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Nothing comes back here except strMessage, so apart from an exception it is the caller's
        ''' only sign of the outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ContractDelete(ByVal strAccessCode As String, ByVal lngContractID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngContractID is a Long and is sent as a 64-bit value, unlike the Integer IDs of the
            ' list calls.
            Dim results() As Object = Me.Invoke("ContractDelete", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so its first ByRef output, strMessage, is at index 0, not
            ' 1.
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Starts the delete without waiting. The contract is not removed until the server
        ''' processes the request, whenever that happens.
        ''' </summary>
        Public Function BeginContractDelete(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractDelete", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads the message from index 0, as the blocking ContractDelete does. There is no return
        ''' value to unpack.
        ''' </summary>
        Public Sub EndContractDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Same five-argument shape as PurchaseOrderModelList: a table is returned and the message
        ''' comes back through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SecurityGroupList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SecurityGroupList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout: the table is at index 0 and the message at index 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Only sends the request; EndSecurityGroupList collects the table and the message.
        ''' </summary>
        Public Function BeginSecurityGroupList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SecurityGroupList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Needs the IAsyncResult from BeginSecurityGroupList; unpacks slots 0 and 1.
        ''' </summary>
        Public Function EndSecurityGroupList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Paged request: intStartRec, intEndRec, filterDynamic, sortcolumn and sortdir are passed
        ''' through without checks or changes. intTotalRecCount and strMessage are both sent and
        ''' then overwritten by the server's values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModulesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SecurityGroupModulesGridView(ByVal strAccessCode As String, ByVal intSecurityGroupId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve entries in signature order, including the caller's current intTotalRecCount
            ' and strMessage.
            Dim results() As Object = Me.Invoke("SecurityGroupModulesGridView", New Object() {strAccessCode, intSecurityGroupId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the reply has three slots in declaration order. For a
            ' reply (table, 250, msg), intTotalRecCount becomes 250 and strMessage becomes msg. An
            ' empty slot would convert to 0.
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here, so their values only go out with the
        ''' request. The updated values arrive through EndSecurityGroupModulesGridView.
        ''' </summary>
        Public Function BeginSecurityGroupModulesGridView(ByVal strAccessCode As String, ByVal intSecurityGroupId As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SecurityGroupModulesGridView", New Object() {strAccessCode, intSecurityGroupId, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' The ByRef parameters follow the blocking method's order: the count is filled from index
        ''' 1 and the message from index 2.
        ''' </summary>
        Public Function EndSecurityGroupModulesGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' strMessage is declared last here, after the user, module and page names, unlike the
        ''' earlier methods, so positional callers must follow this order. DataExport is sent as a
        ''' plain Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ShipmentAuditRTIList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal strNewRTIS As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentAuditRTIList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, strNewRTIS, filterDynamic, sortcolumn, sortdir, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' The reply still has the count at index 1 and the message at index 2. The ByVal
            ' parameters between them add no slots, wherever strMessage sits in the signature.
            TotalRecordCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends the same fourteen values in the same order as the blocking call, with
        ''' TotalRecordCount and strMessage as input only.
        ''' </summary>
        Public Function BeginShipmentAuditRTIList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal strNewRTIS As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentAuditRTIList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, strNewRTIS, filterDynamic, sortcolumn, sortdir, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from BeginShipmentAuditRTIList. Using one from a different
        ''' operation would read that operation's reply layout.
        ''' </summary>
        Public Function EndShipmentAuditRTIList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same as ShipmentAuditRTIList but without strNewRTIS and DataExport. The request has
        ''' twelve entries and the reply layout is unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditRTINSList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ShipmentAuditRTINSList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef TotalRecordCount As Integer, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentAuditRTINSList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, filterDynamic, sortcolumn, sortdir, TotalRecordCount, strUserName, strModuleName, strPageName, strMessage})
            ' The count is at index 1 and the message at index 2, as in the other paged calls.
            TotalRecordCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Starts the request; TotalRecordCount and strMessage are only sent here and come back
        ''' through EndShipmentAuditRTINSList.
        ''' </summary>
        Public Function BeginShipmentAuditRTINSList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal TotalRecordCount As Integer, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentAuditRTINSList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, filterDynamic, sortcolumn, sortdir, TotalRecordCount, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Unpacks the three-slot reply in the same order as ShipmentAuditRTINSList.
        ''' </summary>
        Public Function EndShipmentAuditRTINSList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Paged like the audit lists, but it takes shipment, ship-from, ship-to and carrier IDs
        ''' instead of filter and sort strings. TotalRecordCount and strMessage are written back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentCombineShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ShipmentCombineShipmentsList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal intShipFromID As Integer, ByVal intShipToID As Integer, ByVal intCarrierID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentCombineShipmentsList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, intShipFromID, intShipToID, intCarrierID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' Thirteen values go out but only three come back: the table, TotalRecordCount at
            ' index 1 and strMessage at index 2.
            TotalRecordCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends the same thirteen values in signature order without waiting for the reply.
        ''' </summary>
        Public Function BeginShipmentCombineShipmentsList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intShipmentID As Integer, ByVal intShipFromID As Integer, ByVal intShipToID As Integer, ByVal intCarrierID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentCombineShipmentsList", New Object() {strAccessCode, StartRec, EndRec, intShipmentID, intShipFromID, intShipToID, intCarrierID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads the count and the message from indexes 1 and 2 after the asynchronous reply
        ''' arrives.
        ''' </summary>
        Public Function EndShipmentCombineShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Same layout as SecurityGroupModulesGridView, with intStatusFilterID in the slot where
        ''' that method has the security group ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DemandPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("DemandPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The paging total is at index 1 and the message at index 2; the table is returned
            ' from index 0.
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Only starts the request; the count and message values passed here are sent as-is and
        ''' cannot be updated.
        ''' </summary>
        Public Function BeginDemandPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Takes the IAsyncResult from BeginDemandPlanningGridView and fills the two ByRef
        ''' parameters from slots 1 and 2.
        ''' </summary>
        Public Function EndDemandPlanningGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply can carry several tables.
        ''' lngDemandPlanningID is sent as a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DemandPlanningDetail(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("DemandPlanningDetail", New Object() {strAccessCode, lngDemandPlanningID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1), String)
            ' The cast must be to DataSet. Reading slot 0 as a DataTable would fail at run time,
            ' since the reply holds a DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Starts the detail request; EndDemandPlanningDetail returns the DataSet.
        ''' </summary>
        Public Function BeginDemandPlanningDetail(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningDetail", New Object() {strAccessCode, lngDemandPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Same unpacking as DemandPlanningDetail: the DataSet is at index 0 and the message at
        ''' index 1.
        ''' </summary>
        Public Function EndDemandPlanningDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' values is a single string sent unchanged. Nothing here parses or checks it, so its
        ''' layout is whatever the service accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningSaveSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub DemandPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("DemandPlanningSaveSKUPlanning", New Object() {strAccessCode, lngDemandPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub, the reply carries no return value, so strMessage is at index 0.
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Starts the save without blocking; the message is available only after
        ''' EndDemandPlanningSaveSKUPlanning.
        ''' </summary>
        Public Function BeginDemandPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngDemandPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningSaveSKUPlanning", New Object() {strAccessCode, lngDemandPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Reads the message from index 0, as the blocking save does.
        ''' </summary>
        Public Sub EndDemandPlanningSaveSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub

        ''' <summary>
        ''' Looks up one record by a Long ID and returns a DataTable. The message comes back through
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SKUCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUCategoryDetail", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' A single ByRef output after the return value puts strMessage at index 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends the same six values and returns immediately.
        ''' </summary>
        Public Function BeginSKUCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryDetail", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pass the IAsyncResult from BeginSKUCategoryDetail; unpacks the table at 0 and the
        ''' message at 1.
        ''' </summary>
        Public Function EndSKUCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function

        ''' <summary>
        ''' Sends the ID together with the new strSKUCategory text. The server's answer is reported
        ''' only through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub SKUCategorySave(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strSKUCategory As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("SKUCategorySave", New Object() {strAccessCode, lngSKUCategoryID, strSKUCategory, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the reply's first slot is strMessage.
            strMessage = CType(results(0), String)
        End Sub

    End Class

End Namespace

' Client proxy that forwards each call to a remote SOAP service and hands back a DataTable or
' DataSet, a status message and, for paged reports, a total row count. Each blocking method packs
' its arguments by position into an object array and passes it to the inherited Invoke. It then
' unpacks the reply array, where slot 0 holds the return value and later slots hold the ByRef
' values in signature order; in a Sub, slot 0 is the first ByRef value. Most operations also have
' a Begin/End pair: Begin sends the same array and returns at once, and the matching End unpacks
' the same slots. The only shared state is the inherited Url and the protocol settings set in the
' constructor.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReusablesWSSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first so the protocol has its defaults before the endpoint
            ' is set; every later call on this instance goes to whatever Url holds when that call
            ' is made.
            MyBase.New
            ' Default endpoint for every operation in this class; to reach another server, set Url
            ' on the instance before the first call.
            Me.Url = "http://reusables.example/webservice/reusables.asmx"
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DriverMetricsSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DriverMetricsSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' The name string must match this method's name, because the framework finds the SOAP
            ' action and element names through it, and the array order must match the parameter
            ' list. intTotalRows and strMessage are also sent, so whatever they hold on entry
            ' travels to the server as input.
            Dim results() As Object = Me.Invoke("DriverMetricsSummary", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' The reply is ordered return value first, then ByRef parameters in signature order;
            ' for a reply {table, 250, msg}, intTotalRows becomes 250. A SOAP fault makes Invoke
            ' throw before this line, which leaves both ByRef arguments as the caller passed them.
            intTotalRows = CType(results(1),Integer)
            ' Slot 2 is the message because strMessage follows intTotalRows in the signature.
            strMessage = CType(results(2),String)
            ' The cast runs only after both ByRef outputs are written, so on a normal return the
            ' caller sees all three values together.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDriverMetricsSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef values of the blocking form are taken ByVal here because their outputs
            ' come back only through EndDriverMetricsSummary; callback, if given, runs when the
            ' reply arrives, and asyncState travels on the returned IAsyncResult.
            Return Me.BeginInvoke("DriverMetricsSummary", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDriverMetricsSummary(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' asyncResult must be the one that BeginDriverMetricsSummary returned on this proxy;
            ' EndInvoke waits if the call is still running and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches the blocking call: 0 is the table, 1 the row total, 2 the
            ' message.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returned after both outputs are set, just as in DriverMetricsSummary.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Common_GridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Common_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intUserID? As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intFilterID? As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal strGridName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intLocationID? As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intDurationID? As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Nullable ids left as Nothing box to Nothing and, because of IsNullable on their
            ' declarations, go out as nil elements instead of being dropped. intLocationID in slot
            ' 9 is a Long, unlike the Integer ids, so it keeps 64-bit range.
            Dim results() As Object = Me.Invoke("Common_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intUserID, intFilterID, strFilterDynamic, strSortColumn, strSortDir, strGridName, intLocationID, intDurationID, strStartDate, strEndDate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Only two of the eighteen parameters are ByRef, so the reply has three slots: table,
            ' count and message.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is the message because strMessage comes after intTotalRecCount in the
            ' signature.
            strMessage = CType(results(2),String)
            ' If slot 0 is not a DataTable, CType throws InvalidCastException after the two
            ' outputs above are already written.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCommon_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intUserID? As Integer, ByVal intFilterID? As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal strGridName As String, ByVal intLocationID? As Long, ByVal intDurationID? As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same eighteen values as the blocking call, in the same order. intTotalRecCount
            ' and strMessage are plain inputs here, and their results arrive only through
            ' EndCommon_GridView.
            Return Me.BeginInvoke("Common_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intUserID, intFilterID, strFilterDynamic, strSortColumn, strSortDir, strGridName, intLocationID, intDurationID, strStartDate, strEndDate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCommon_GridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Pass the IAsyncResult from BeginCommon_GridView; a result from another Begin method
            ' gives a reply whose slots follow a different layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count in slot 1, as in the blocking Common_GridView.
            intTotalRecCount = CType(results(1),Integer)
            ' Message in slot 2.
            strMessage = CType(results(2),String)
            ' The table comes last so both outputs are set before control returns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PDCFunctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PDCFunctionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With a single ByRef parameter the reply is just {table, message}; the current value
            ' of strMessage is sent in the request as well.
            Dim results() As Object = Me.Invoke("PDCFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message because it is the only ByRef parameter after the return
            ' value.
            strMessage = CType(results(1),String)
            ' Slot 0 is the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginPDCFunctionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is only an input here; its result comes back through EndPDCFunctionList.
            Return Me.BeginInvoke("PDCFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPDCFunctionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for and completes the call started by BeginPDCFunctionList, rethrowing any
            ' error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot layout as the blocking call.
            strMessage = CType(results(1),String)
            ' The table comes from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoicingImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InvoicingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' InvoicingImport is a Sub, so there is no return slot and results(0) is the first and
            ' only ByRef output.
            Dim results() As Object = Me.Invoke("InvoicingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only result of the import; a fault throws before this line and
            ' leaves strMessage unchanged.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginInvoicingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The six values go out in signature order; strMessage is sent as an input only.
            Return Me.BeginInvoke("InvoicingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndInvoicingImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' asyncResult must come from BeginInvoicingImport on this same proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' One-slot reply, as in the blocking InvoicingImport.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreditingImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreditingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same shape as InvoicingImport: six arguments in, one ByRef message out, no return
            ' value.
            Dim results() As Object = Me.Invoke("CreditingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the message sits in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginCreditingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array matches the blocking CreditingImport so the server sees identical input.
            Return Me.BeginInvoke("CreditingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndCreditingImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until BeginCreditingImport's call is done.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the message, because the operation is a Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ThirtyDaysChargeReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ThirtyDaysChargeReport(ByVal strAccessCode As String, ByRef strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage comes before intTotalRecCount in this signature, so the reply order is
            ' the reverse of DriverMetricsSummary: slot 1 is the message and slot 2 the count.
            Dim results() As Object = Me.Invoke("ThirtyDaysChargeReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName})
            ' For a reply {table, msg, 40}, strMessage takes msg.
            strMessage = CType(results(1),String)
            ' Following the same example, intTotalRecCount becomes 40.
            intTotalRecCount = CType(results(2),Integer)
            ' The table is cast last, after both outputs are written.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginThirtyDaysChargeReport(ByVal strAccessCode As String, ByVal strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The positions match the blocking form, with strMessage second and intTotalRecCount
            ' eighth.
            Return Me.BeginInvoke("ThirtyDaysChargeReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndThirtyDaysChargeReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            ' Completes the call from BeginThirtyDaysChargeReport; the End parameters list the
            ' message first to mirror the slot order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message in slot 1, as in ThirtyDaysChargeReport.
            strMessage = CType(results(1),String)
            ' Count in slot 2.
            intTotalRecCount = CType(results(2),Integer)
            ' The table is in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContainerCreditReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContainerCreditReport(ByVal strAccessCode As String, ByRef strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameter order as ThirtyDaysChargeReport, so the reply is {table, message,
            ' count}.
            Dim results() As Object = Me.Invoke("ContainerCreditReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName})
            ' Message in slot 1 because strMessage is the first ByRef parameter.
            strMessage = CType(results(1),String)
            ' Count in slot 2.
            intTotalRecCount = CType(results(2),Integer)
            ' The returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginContainerCreditReport(ByVal strAccessCode As String, ByVal strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eleven values in signature order; the two ByRef values of the blocking form are
            ' inputs only here.
            Return Me.BeginInvoke("ContainerCreditReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContainerCreditReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            ' asyncResult must come from BeginContainerCreditReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slots are unpacked in the same order as the blocking call.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            ' The table is returned after both outputs are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupUser(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSecurityGroupId As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intSecurityGroupId goes in slot 3 between the paging bounds and the filter; here the
            ' count comes before the message, so the reply is {table, count, message}.
            Dim results() As Object = Me.Invoke("SecurityGroupUser", New Object() {strAccessCode, intStartRec, intEndRec, intSecurityGroupId, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count in slot 1, the opposite of ContainerCreditReport.
            intTotalRecCount = CType(results(1),Integer)
            ' Message in slot 2.
            strMessage = CType(results(2),String)
            ' The table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupUser(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSecurityGroupId As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must stay in step with SecurityGroupUser, because the server maps
            ' values by position to that method's parameters.
            Return Me.BeginInvoke("SecurityGroupUser", New Object() {strAccessCode, intStartRec, intEndRec, intSecurityGroupId, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupUser(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the call from BeginSecurityGroupUser and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call: the count first.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returned after both outputs are written.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSplitedOrderDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSplitedOrderDetail(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A single-row lookup by intOrderDetailID with one ByRef message, so the reply is
            ' {table, message}.
            Dim results() As Object = Me.Invoke("GetSplitedOrderDetail", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            ' Message in slot 1.
            strMessage = CType(results(1),String)
            ' The table is returned even if the message reports a problem; the client does not
            ' check it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetSplitedOrderDetail(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is only an input here; EndGetSplitedOrderDetail delivers its result.
            Return Me.BeginInvoke("GetSplitedOrderDetail", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetSplitedOrderDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' asyncResult must come from BeginGetSplitedOrderDetail on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot layout as the blocking call.
            strMessage = CType(results(1),String)
            ' The table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsGroupedByOwnerReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsGroupedByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Unlike the other reports, this one returns a DataSet and takes Long owner ids; the
            ' reply is {dataset, row total, message}.
            Dim results() As Object = Me.Invoke("SKUsGroupedByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' Row total in slot 1, because intTotalRows comes before strMessage in the signature.
            intTotalRows = CType(results(1),Integer)
            ' Message in slot 2.
            strMessage = CType(results(2),String)
            ' The cast is to DataSet, so a DataTable in slot 0 would raise InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUsGroupedByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two Long ids box as Long in slots 3 and 4, matching the blocking call.
            Return Me.BeginInvoke("SKUsGroupedByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsGroupedByOwnerReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' Completes BeginSKUsGroupedByOwnerReport's call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Row total in slot 1.
            intTotalRows = CType(results(1),Integer)
            ' Message in slot 2.
            strMessage = CType(results(2),String)
            ' Cast to DataSet, as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Company_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Company_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal companyid As Integer, ByRef companyhistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' A Sub with two ByRef values, so companyhistoryid comes back in slot 0 and strMessage
            ' in slot 1; the id passed in is also sent as input. For a reply {17, msg},
            ' companyhistoryid becomes 17.
            Dim results() As Object = Me.Invoke("Company_AddComment", New Object() {strAccessCode, comment, companyid, companyhistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' This Integer id can be passed to Companies_SaveAttachment, whose companyhistoryid is
            ' a Long; the conversion widens without loss.
            companyhistoryid = CType(results(0),Integer)
            ' The message comes second because strMessage follows companyhistoryid in the
            ' signature.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginCompany_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal companyid As Integer, ByVal companyhistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' companyhistoryid and strMessage are plain inputs here; EndCompany_AddComment returns
            ' their results.
            Return Me.BeginInvoke("Company_AddComment", New Object() {strAccessCode, comment, companyid, companyhistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndCompany_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef companyhistoryid As Integer, ByRef strMessage As String)
            ' asyncResult must come from BeginCompany_AddComment.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the new history id, as in the blocking call.
            companyhistoryid = CType(results(0),Integer)
            ' Slot 1 is the message.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companies_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Companies_SaveAttachment(ByVal strAccessCode As String, ByVal companyhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only strMessage is ByRef, so the reply has one slot. The method only sends the file
            ' name and stored path as strings in the SOAP call and moves no file data.
            Dim results() As Object = Me.Invoke("Companies_SaveAttachment", New Object() {strAccessCode, companyhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, slot 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginCompanies_SaveAttachment(ByVal strAccessCode As String, ByVal companyhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The eight values go out in signature order, with the Long companyhistoryid in slot
            ' 1.
            Return Me.BeginInvoke("Companies_SaveAttachment", New Object() {strAccessCode, companyhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndCompanies_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the call from BeginCompanies_SaveAttachment and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is the only result.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Location_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Location_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal locationid As Integer, ByRef locatiohistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Same reply layout as Company_AddComment: slot 0 updates locatiohistoryid and slot 1
            ' the message, and the id passed in is sent as input too.
            Dim results() As Object = Me.Invoke("Location_AddComment", New Object() {strAccessCode, comment, locationid, locatiohistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' A fault throws inside Invoke before this line, so locatiohistoryid keeps its old
            ' value in that case.
            locatiohistoryid = CType(results(0),Integer)
            ' Message in slot 1, after the history id.
            strMessage = CType(results(1),String)
        End Sub
        
    End Class
    
End Namespace

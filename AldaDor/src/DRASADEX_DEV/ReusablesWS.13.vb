' Typed client calls for a SOAP web service whose operations return grid pages, reports and lookup
' tables as DataTable or DataSet, and record comments and attachments against companies and
' locations. Each operation comes as three methods: a blocking method that calls the inherited
' Invoke, and a Begin/End pair that splits the same request across BeginInvoke and EndInvoke. The
' arguments are packed into an object array in the blocking method's parameter order. The response
' array holds the return value first, if there is one, and then every ByRef parameter in
' declaration order, and each method unpacks it by fixed index. No state is shared between calls
' beyond what the inherited protocol class holds, such as its endpoint Url and credentials.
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
        ''' The SOAP action and both namespaces must agree with the service's description. Literal
        ''' use with the Wrapped style sends the arguments as child elements of one element named
        ''' after the operation, in this method's parameter order, and reads the response the same
        ''' way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Common_GridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Common_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intUserID As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intFilterID As System.Nullable(Of Integer), ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal strGridName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intLocationID As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intDurationID As System.Nullable(Of Integer), ByVal strStartDate As String, ByVal strEndDate As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's serialization metadata by the operation name and maps the
            ' array by position. The array must therefore list every parameter in signature order,
            ' including the ByRef ones, whose current values are sent as inputs. Nullable
            ' arguments set to Nothing go out as nil elements because of IsNullable on their
            ' declarations; they are not left out.
            Dim results() As Object = Me.Invoke("Common_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intUserID, intFilterID, strFilterDynamic, strSortColumn, strSortDir, strGridName, intLocationID, intDurationID, strStartDate, strEndDate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The response array has the DataTable at index 0 and then the ByRef parameters in
            ' declaration order. intTotalRecCount is declared before strMessage, so the count is
            ' at index 1 and the message at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Both ByRef outputs are assigned before the table is returned. If Invoke throws, for
            ' example on a SOAP fault, neither ByRef argument is changed.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. The ByRef parameters become ByVal inputs
        ''' here, because their results can only be read through EndCommon_GridView, which must
        ''' receive the IAsyncResult returned here on the same proxy instance.
        ''' </summary>
        Public Function BeginCommon_GridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intUserID As System.Nullable(Of Integer), ByVal intFilterID As System.Nullable(Of Integer), ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal strGridName As String, ByVal intLocationID As System.Nullable(Of Long), ByVal intDurationID As System.Nullable(Of Integer), ByVal strStartDate As String, ByVal strEndDate As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke reuses the serialization metadata of the blocking Common_GridView,
            ' including its nullable element settings. This array must keep the same order as that
            ' method's signature, even though this signature carries no XML attributes.
            Return Me.BeginInvoke("Common_GridView", New Object() {strAccessCode, intStartRec, intEndRec, intUserID, intFilterID, strFilterDynamic, strSortColumn, strSortDir, strGridName, intLocationID, intDurationID, strStartDate, strEndDate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginCommon_GridView to complete and unpacks the response
        ''' with the same indexes as the blocking method. Any failure during the call, such as a
        ''' SOAP fault, is raised here rather than in the Begin method.
        ''' </summary>
        Public Function EndCommon_GridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only strMessage is ByRef here, so the response array has two entries: the table at index
        ''' 0 and the message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PDCFunctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PDCFunctionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The current value of strMessage is sent as an input before it is overwritten from
            ' the response, just like every other ByRef parameter in this class.
            Dim results() As Object = Me.Invoke("PDCFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message is an input value only in this method; the message the service returns can
        ''' be read only by passing the IAsyncResult to EndPDCFunctionList.
        ''' </summary>
        Public Function BeginPDCFunctionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PDCFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and the table at index 0, matching the layout of the
        ''' blocking PDCFunctionList.
        ''' </summary>
        Public Function EndPDCFunctionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The only value the service sends back for this operation is the text placed in
        ''' strMessage; the barcode and the caller fields are inputs only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoicingImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InvoicingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("InvoicingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername})
            ' Because this is a Sub with no return value, the response array starts directly with
            ' the ByRef parameters, so strMessage is at index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as InvoicingImport in the same order; the returned message is read
        ''' through EndInvoicingImport.
        ''' </summary>
        Public Function BeginInvoicingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoicingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as the message, because the operation has no return value to put ahead
        ''' of it.
        ''' </summary>
        Public Sub EndInvoicingImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has the same shape as InvoicingImport: a barcode and caller fields go in, and only
        ''' strMessage comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreditingImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreditingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("CreditingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only element of the response array because the Sub returns
            ' nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The array order matches the blocking CreditingImport, whose metadata BeginInvoke uses to
        ''' serialize it.
        ''' </summary>
        Public Function BeginCreditingImport(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreditingImport", New Object() {strAccessCode, strBarcode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any failure during the call started by BeginCreditingImport is raised here, when
        ''' EndInvoke is called.
        ''' </summary>
        Public Sub EndCreditingImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is declared before intTotalRecCount in this signature, the reverse of
        ''' Common_GridView. That ordering sets the response indexes read below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ThirtyDaysChargeReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ThirtyDaysChargeReport(ByVal strAccessCode As String, ByRef strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The range, filter and sort values are only forwarded. This proxy does not compare
            ' intStartRec with intEndRec and does not inspect strFilterDynamic or strSortDir
            ' before sending them.
            Dim results() As Object = Me.Invoke("ThirtyDaysChargeReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName})
            ' With the table at index 0, the message is at index 1 and the count at index 2.
            ' Reordering the ByRef parameters in the signature would change which response element
            ' each of these lines reads.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef values become plain inputs here, and their order must still follow the
        ''' blocking method's signature, message before count.
        ''' </summary>
        Public Function BeginThirtyDaysChargeReport(ByVal strAccessCode As String, ByVal strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ThirtyDaysChargeReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method's parameters follow the same message-then-count order as the response
        ''' array, which holds them at indexes 1 and 2.
        ''' </summary>
        Public Function EndThirtyDaysChargeReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same parameter layout as ThirtyDaysChargeReport, so the response is unpacked
        ''' with the same indexes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContainerCreditReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContainerCreditReport(ByVal strAccessCode As String, ByRef strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContainerCreditReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName})
            ' The message is at index 1 and the count at index 2, because strMessage is declared
            ' before intTotalRecCount.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The element order must match the blocking ContainerCreditReport, whose metadata
        ''' BeginInvoke uses to serialize the array.
        ''' </summary>
        Public Function BeginContainerCreditReport(ByVal strAccessCode As String, ByVal strMessage As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContainerCreditReport", New Object() {strAccessCode, strMessage, intStartRec, intEndRec, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks in the same order as the blocking method: table at index 0, message at index 1,
        ''' count at index 2.
        ''' </summary>
        Public Function EndContainerCreditReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intSecurityGroupId is a plain Integer rather than a nullable one, so a value is always
        ''' serialized for it, and 0 is sent as 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupUser(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSecurityGroupId As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SecurityGroupUser", New Object() {strAccessCode, intStartRec, intEndRec, intSecurityGroupId, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Here the count precedes the message in the signature, so the count is read from
            ' index 1 and the message from index 2, as in Common_GridView.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Keeps the blocking method's order, with intTotalRecCount before strMessage, both now
        ''' sent only as inputs.
        ''' </summary>
        Public Function BeginSecurityGroupUser(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSecurityGroupId As Integer, ByVal strFilterDynamic As String, ByVal strSortColumn As String, ByVal strSortDir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SecurityGroupUser", New Object() {strAccessCode, intStartRec, intEndRec, intSecurityGroupId, strFilterDynamic, strSortColumn, strSortDir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same indexes as SecurityGroupUser: table at index 0, count at index 1, message
        ''' at index 2.
        ''' </summary>
        Public Function EndSecurityGroupUser(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a single order detail id with the caller fields; the response carries the table at
        ''' index 0 and the message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSplitedOrderDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSplitedOrderDetail(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetSplitedOrderDetail", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The id and the caller fields go in the same order as in the blocking
        ''' GetSplitedOrderDetail.
        ''' </summary>
        Public Function BeginGetSplitedOrderDetail(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSplitedOrderDetail", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned message is available only after this call, not from the value passed to the
        ''' Begin method.
        ''' </summary>
        Public Function EndGetSplitedOrderDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation returns a DataSet rather than a DataTable, so a response with several
        ''' tables arrives in one object and callers read them through its Tables collection.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsGroupedByOwnerReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsGroupedByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' In this signature the sort values come before filterDynamic, unlike the report calls
            ' above. The array follows this method's own order, with intTotalRows at index 8 and
            ' strMessage at index 9.
            Dim results() As Object = Me.Invoke("SKUsGroupedByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRows is the first ByRef parameter, so it is at index 1 after the DataSet,
            ' and the message is at index 2.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The array order must match the blocking SKUsGroupedByOwnerReport exactly, because
        ''' BeginInvoke serializes it with that method's metadata.
        ''' </summary>
        Public Function BeginSKUsGroupedByOwnerReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngOwnerID As Long, ByVal lngSubOwnerID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsGroupedByOwnerReport", New Object() {strAccessCode, intStartRec, intEndRec, lngOwnerID, lngSubOwnerID, sortcolumn, sortdir, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the row count at index 1 and the message at index 2, then returns the DataSet at
        ''' index 0.
        ''' </summary>
        Public Function EndSKUsGroupedByOwnerReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef parameters. The incoming companyhistoryid is sent as an input and
        ''' then replaced with the value the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Company_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Company_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal companyid As Integer, ByRef companyhistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("Company_AddComment", New Object() {strAccessCode, comment, companyid, companyhistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef parameter, companyhistoryid, is at index 0 and
            ' strMessage is at index 1.
            companyhistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' companyhistoryid is an input here only; the id the service assigns is read through
        ''' EndCompany_AddComment.
        ''' </summary>
        Public Function BeginCompany_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal companyid As Integer, ByVal companyhistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Company_AddComment", New Object() {strAccessCode, comment, companyid, companyhistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the id at index 0 and the message at index 1, matching the blocking
        ''' Company_AddComment.
        ''' </summary>
        Public Sub EndCompany_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef companyhistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            companyhistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' companyhistoryid is declared Long here, while Company_AddComment returns it as Integer.
        ''' The Integer from that call can be passed directly, because Integer widens to Long
        ''' without loss.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companies_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Companies_SaveAttachment(ByVal strAccessCode As String, ByVal companyhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is the only ByRef parameter, and this is a Sub, so it is the single
            ' response element, at index 0.
            Dim results() As Object = Me.Invoke("Companies_SaveAttachment", New Object() {strAccessCode, companyhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Long id, the file name and the path are passed in the blocking method's order,
        ''' followed by the message and the caller fields.
        ''' </summary>
        Public Function BeginCompanies_SaveAttachment(ByVal strAccessCode As String, ByVal companyhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Companies_SaveAttachment", New Object() {strAccessCode, companyhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any failure during the call started by BeginCompanies_SaveAttachment is raised here,
        ''' before the message is read.
        ''' </summary>
        Public Sub EndCompanies_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors Company_AddComment for locations: locatiohistoryid is sent as an input and then
        ''' overwritten with the value from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Location_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Location_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal locationid As Integer, ByRef locatiohistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("Location_AddComment", New Object() {strAccessCode, comment, locationid, locatiohistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' locatiohistoryid, the first ByRef parameter, is at index 0 and the message at index
            ' 1, because the operation has no return value.
            locatiohistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The history id and the message are inputs only here; their returned values are read
        ''' through EndLocation_AddComment.
        ''' </summary>
        Public Function BeginLocation_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal locationid As Integer, ByVal locatiohistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Location_AddComment", New Object() {strAccessCode, comment, locationid, locatiohistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same indexes as the blocking method: id at index 0, message at index 1.
        ''' </summary>
        Public Sub EndLocation_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef locatiohistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            locatiohistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' locationhistoryid is a Long here, so the Integer produced by Location_AddComment widens
        ''' to it without loss.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Location_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Location_SaveAttachment(ByVal strAccessCode As String, ByVal locationhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message is the only response element, so it is read from index 0.
            Dim results() As Object = Me.Invoke("Location_SaveAttachment", New Object() {strAccessCode, locationhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The array order must follow the blocking Location_SaveAttachment, because BeginInvoke
        ''' serializes it with that method's metadata.
        ''' </summary>
        Public Function BeginLocation_SaveAttachment(ByVal strAccessCode As String, ByVal locationhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Location_SaveAttachment", New Object() {strAccessCode, locationhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 0 once the call started by BeginLocation_SaveAttachment has
        ''' completed.
        ''' </summary>
        Public Sub EndLocation_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

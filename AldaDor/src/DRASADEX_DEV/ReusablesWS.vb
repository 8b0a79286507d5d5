' Provides a typed SOAP client proxy for a remote web service, exposing each remote operation as a
' synchronous method and, for every operation except ProcessAdminFunction, a Begin/End pair for
' asynchronous use. Each method packs its arguments into an object array in the service's
' parameter order and hands it to the inherited Invoke, BeginInvoke or EndInvoke. It then casts
' the returned array back: for functions, element zero is the return value and the following
' elements are the ByRef values in declaration order. Every operation carries the same context
' arguments (access code, module name, page name, user name) and an in/out message string. The
' only state shared between calls is what the inherited protocol object holds, such as the
' endpoint URL set in the constructor.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReusablesWSSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Calls the base constructor before setting Url, so the inherited protocol settings such
        ''' as timeout and credentials start at their defaults. Every later call goes to whatever
        ''' Url holds at that moment.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This is only the starting endpoint. Url is a writable inherited property, so callers
            ' can point one instance at another server after construction and before any call.
            Me.Url = "http://reusables.example/webservice/reusables.asmx"
        End Sub
        
        ''' <summary>
        ''' The attribute binds this method to the remote operation by its SOAP action and wraps the
        ''' parameters in a literal document element; if any name here is changed, the service no
        ''' longer matches the request. The table name, access code and context strings go out as
        ''' they are, and the message string travels both ways. Transport failures and server faults
        ''' surface as exceptions from Invoke, not through the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCommonAllRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCommonAllRecords(ByVal strtableName As String, ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            ' The array order must match the remote operation's parameter order exactly, because
            ' the serializer maps elements to parameters by position. strMessage is sent with its
            ' current value even though it is also an output.
            Dim results() As Object = Me.Invoke("GetCommonAllRecords", New Object() {strtableName, strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Invoke returns the return value first and then each ByRef parameter in declaration
            ' order, so index one is the message written back by the service. If the service
            ' returns no message, the caller's variable becomes Nothing.
            strMessage = CType(results(1),String)
            ' CType on a Nothing element yields Nothing, so a caller must check for a missing
            ' table rather than assume an empty one.
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. strMessage is taken ByVal here because
        ''' nothing can be written back until EndGetCommonAllRecords runs. The callback fires on
        ''' completion, and asyncState is passed through untouched for the caller's own bookkeeping.
        ''' </summary>
        Public Function BeginGetCommonAllRecords(ByVal strtableName As String, ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name and argument order as the synchronous call. A mismatch
            ' between the two would send a differently shaped request for the same action.
            Return Me.BeginInvoke("GetCommonAllRecords", New Object() {strtableName, strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginGetCommonAllRecords on this same
        ''' instance. Any exception raised during the call is rethrown here rather than in Begin, so
        ''' error handling belongs around the End call.
        ''' </summary>
        Public Function EndGetCommonAllRecords(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As DataTable
            ' EndInvoke blocks until the response arrives if the call has not finished yet. It
            ' returns the same array layout as Invoke, with the return value first.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message output is delivered only here, so a caller using the asynchronous path
            ' sees it only after End returns.
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' A paged query: intStartRec and intEndRec, filterDynamic, sortcolumn and sortdir are sent
        ''' unchanged, and the proxy neither checks nor normalizes them. intTotalRecCount and
        ''' strMessage are both in/out values that come back from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CodeAnalysisReferencedObjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeAnalysisReferencedObjectList(ByVal strAccessCode As String, ByVal strObjectName As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            ' intTotalRecCount is sent with whatever value the caller holds, before the response
            ' overwrites it.
            Dim results() As Object = Me.Invoke("CodeAnalysisReferencedObjectList", New Object() {strAccessCode, strObjectName, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index one is the total count because intTotalRecCount is declared before strMessage.
            ' Swapping those two parameters in the signature would also require swapping indexes
            ' one and two.
            intTotalRecCount = CType(results(1),Integer)
            ' For example, a response holding a table, a count of 250 and a message leaves the
            ' table at index zero, 250 at index one and the message at index two.
            strMessage = CType(results(2),String)
            ' The returned table holds only the page the service chose; the overall size comes
            ' from intTotalRecCount, not from the row count.
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Both outputs are taken ByVal here and are sent only as request values. Their new values
        ''' become available only through EndCodeAnalysisReferencedObjectList.
        ''' </summary>
        Public Function BeginCodeAnalysisReferencedObjectList(ByVal strAccessCode As String, ByVal strObjectName As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is built in the same order as the synchronous call so the request
            ' shape is identical.
            Return Me.BeginInvoke("CodeAnalysisReferencedObjectList", New Object() {strAccessCode, strObjectName, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the outputs in the same positions as the synchronous call: table at zero, count
        ''' at one, message at two.
        ''' </summary>
        Public Function EndCodeAnalysisReferencedObjectList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As DataTable
            ' If the response holds no count, converting Nothing to Integer gives zero. A zero
            ' count therefore cannot tell an empty result from a missing one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Sends only the shared context arguments and returns a single table along with the
        ''' message output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CodeAnalysisObjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeAnalysisObjectList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            ' With no operation-specific inputs, the access code comes first and the message
            ' second, matching the remote parameter order.
            Dim results() As Object = Me.Invoke("CodeAnalysisObjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start for CodeAnalysisObjectList. The message is passed ByVal and is
        ''' read back only through EndCodeAnalysisObjectList.
        ''' </summary>
        Public Function BeginCodeAnalysisObjectList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CodeAnalysisObjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index zero and the message from index one, the same as the
        ''' synchronous form.
        ''' </summary>
        Public Function EndCodeAnalysisObjectList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' strType is the first parameter and is sent unchanged; the proxy does not restrict its
        ''' values. The result is a single table, with the message written back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScorecardChartSetting", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScorecardChartSetting(ByVal strType As String, ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            ' strType must stay in front of the access code in this array to match the remote
            ' signature.
            Dim results() As Object = Me.Invoke("GetScorecardChartSetting", New Object() {strType, strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for GetScorecardChartSetting, with the same argument order as the
        ''' synchronous form.
        ''' </summary>
        Public Function BeginGetScorecardChartSetting(ByVal strType As String, ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetScorecardChartSetting", New Object() {strType, strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call begun by BeginGetScorecardChartSetting and rethrows any failure from
        ''' it.
        ''' </summary>
        Public Function EndGetScorecardChartSetting(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the paged variant, this returns a DataSet rather than a DataTable, so a caller
        ''' may receive several tables in one response. The dates and ID lists are sent as plain
        ''' strings, and the proxy does no parsing or validation of their format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateCenterRun", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateCenterRun(ByVal strAccessCode As String, ByVal intEcrateCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As DataSet
            ' The count and message sit between other inputs in this array, not at the end. Their
            ' positions here must follow the declaration order exactly: the count after
            ' strProductSerialSearch, and the message after strUserName.
            Dim results() As Object = Me.Invoke("EcrateCenterRun", New Object() {strAccessCode, intEcrateCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            ' Even though strUserName is declared between them, only ByRef parameters appear in
            ' the results. So the count is still at index one and the message at index two.
            intTotalRecCount = CType(results(1),Integer)
            ' The message output is read from index two, after the count.
            strMessage = CType(results(2),String)
            ' Casting to DataSet requires the service to return a dataset-shaped payload. A
            ' table-shaped result would make this conversion throw.
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for EcrateCenterRun. The count and message are sent ByVal in their
        ''' usual positions.
        ''' </summary>
        Public Function BeginEcrateCenterRun(ByVal strAccessCode As String, ByVal intEcrateCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EcrateCenterRun", New Object() {strAccessCode, intEcrateCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the results in the same layout as EcrateCenterRun and returns a DataSet.
        ''' </summary>
        Public Function EndEcrateCenterRun(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Combines the paging and sorting inputs with the same filter set as EcrateCenterRun but
        ''' returns a single DataTable. The paging values lead the array, ahead of the center ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateCenterRunWithPaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateCenterRunWithPaging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intEcrateCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As DataTable
            ' The paging and sort values come right after the access code. Inserting a new
            ' argument anywhere would shift every later position.
            Dim results() As Object = Me.Invoke("EcrateCenterRunWithPaging", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intEcrateCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the paged run, with the arguments in the same order as
        ''' EcrateCenterRunWithPaging.
        ''' </summary>
        Public Function BeginEcrateCenterRunWithPaging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intEcrateCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EcrateCenterRunWithPaging", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intEcrateCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the page table from index zero, the total count from index one and the message
        ''' from index two.
        ''' </summary>
        Public Function EndEcrateCenterRunWithPaging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as EcrateCenterRunWithPaging, with intTireCenterID in place of the
        ''' ecrate center ID. It calls a separate remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TireCenterRunWithPaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TireCenterRunWithPaging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTireCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As DataTable
            ' intTireCenterID occupies the position held by the ecrate center ID in the parallel
            ' method.
            Dim results() As Object = Me.Invoke("TireCenterRunWithPaging", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTireCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for TireCenterRunWithPaging, with the same argument order.
        ''' </summary>
        Public Function BeginTireCenterRunWithPaging(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTireCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TireCenterRunWithPaging", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTireCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the page table from index zero, the total count from index one and the message
        ''' from index two.
        ''' </summary>
        Public Function EndTireCenterRunWithPaging(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Takes only the shared context arguments and returns one table plus the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEcrateCenterModel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEcrateCenterModel(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            Dim results() As Object = Me.Invoke("GetEcrateCenterModel", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for GetEcrateCenterModel; the message is readable only after
        ''' EndGetEcrateCenterModel.
        ''' </summary>
        Public Function BeginGetEcrateCenterModel(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEcrateCenterModel", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index zero and the message from index one.
        ''' </summary>
        Public Function EndGetEcrateCenterModel(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' The tire counterpart of GetEcrateCenterModel, with an identical signature but a
        ''' different remote operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTireCenterModel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTireCenterModel(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            Dim results() As Object = Me.Invoke("GetTireCenterModel", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for GetTireCenterModel.
        ''' </summary>
        Public Function BeginGetTireCenterModel(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTireCenterModel", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index zero and the message from index one.
        ''' </summary>
        Public Function EndGetTireCenterModel(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors EcrateCenterRun with intTireCenterID and returns a DataSet, with the count and
        ''' message as outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TireCenterRun", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TireCenterRun(ByVal strAccessCode As String, ByVal intTireCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As DataSet
            ' The array order matches EcrateCenterRun apart from the center ID, so both methods
            ' can be kept in step when the service changes.
            Dim results() As Object = Me.Invoke("TireCenterRun", New Object() {strAccessCode, intTireCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for TireCenterRun.
        ''' </summary>
        Public Function BeginTireCenterRun(ByVal strAccessCode As String, ByVal intTireCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TireCenterRun", New Object() {strAccessCode, intTireCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from index zero, the count from index one and the message from index
        ''' two.
        ''' </summary>
        Public Function EndTireCenterRun(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Takes only the shared context arguments and returns a table plus the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAdminFunctionsColumns", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAdminFunctionsColumns(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
            Dim results() As Object = Me.Invoke("GetAdminFunctionsColumns", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for GetAdminFunctionsColumns.
        ''' </summary>
        Public Function BeginGetAdminFunctionsColumns(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAdminFunctionsColumns", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index zero and the message from index one.
        ''' </summary>
        Public Function EndGetAdminFunctionsColumns(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),DataTable)
        End Function
        
        ''' <summary>
        ''' This operation returns nothing but the message, and it has no Begin/End pair, so callers
        ''' can only run it synchronously. jsonColumnValue is passed as an opaque string, and the
        ''' proxy neither builds nor checks its JSON.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProcessAdminFunction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProcessAdminFunction(ByVal strAccessCode As String, ByVal intAdminFunctionID As Integer, ByVal intFlagTypeId As Integer, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal jsonColumnValue As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The IDs are sent as integers in the order the service declares them.
            Dim results() As Object = Me.Invoke("ProcessAdminFunction", New Object() {strAccessCode, intAdminFunctionID, intFlagTypeId, intSKUId, intLocationId, jsonColumnValue, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first and only element of the results is the ByRef
            ' message, so it is read from index zero rather than one.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

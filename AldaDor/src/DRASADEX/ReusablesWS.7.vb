' Client-side SOAP proxy that forwards calls to remote web-service operations and hands back their
' results as DataTable, DataSet or output strings and counts. Each operation has one synchronous
' method and, for most, a Begin/End pair. The synchronous method packs its arguments into an
' object array, in declaration order, and passes it to the inherited Invoke together with the
' operation name. It then unpacks the reply array into the return value and the ByRef parameters.
' Begin sends the same array through BeginInvoke without waiting, and End later unpacks the reply
' with the same index layout. Endpoint URL, credentials and timeout come from the inherited
' protocol state of the instance.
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
        ''' The attribute sets the SOAPAction header and wraps the request in a literal XML element
        ''' named after the operation, with one child per parameter. Invoke finds this metadata
        ''' through the method name string, so the string and this method's name must stay
        ''' identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CodeAnalysisReferencedObjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeAnalysisReferencedObjectList(ByVal strAccessCode As String, ByVal strObjectName As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Array order must match the parameter declaration order because the serializer writes
            ' elements positionally. ByRef values travel out too, so the request carries whatever
            ' intTotalRecCount and strMessage the caller currently holds.
            Dim results() As Object = Me.Invoke("CodeAnalysisReferencedObjectList", New Object() {strAccessCode, strObjectName, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array puts the return value first and then the ByRef parameters in
            ' declaration order. intTotalRecCount is the first ByRef parameter, so it lands at
            ' index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it sits at index 2. The caller's
            ' variable is overwritten with the text the service sent back.
            strMessage = CType(results(2),String)
            ' The paged rows arrive as a DataTable deserialized from the reply. The separately
            ' returned total count lets a caller size paging beyond the intStartRec to intEndRec
            ' slice.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage become ByVal here because the request only sends them.
        ''' Their returned values are obtained from EndCodeAnalysisReferencedObjectList. No SOAP
        ''' attribute is needed, since BeginInvoke reuses the metadata of the synchronous method
        ''' named in the string.
        ''' </summary>
        Public Function BeginCodeAnalysisReferencedObjectList(ByVal strAccessCode As String, ByVal strObjectName As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. The callback fires when the reply arrives, and asyncState is
            ' exposed again through the returned IAsyncResult.AsyncState.
            Return Me.BeginInvoke("CodeAnalysisReferencedObjectList", New Object() {strAccessCode, strObjectName, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginCodeAnalysisReferencedObjectList. It
        ''' takes only the output parameters, which are filled from the reply.
        ''' </summary>
        Public Function EndCodeAnalysisReferencedObjectList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks if the call has not finished yet, and rethrows any SOAP fault or
            ' transport error raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as the synchronous call: return at 0, count at 1, message
            ' at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation takes only identifying and context strings plus one in/out message, and
        ''' returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CodeAnalysisObjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeAnalysisObjectList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is the second element of the request array, and its current value is sent
            ' to the service.
            Dim results() As Object = Me.Invoke("CodeAnalysisObjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef parameter the reply holds just two slots: the table at 0 and
            ' strMessage at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is passed by value; the returned text is read through
        ''' EndCodeAnalysisObjectList.
        ''' </summary>
        Public Function BeginCodeAnalysisObjectList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CodeAnalysisObjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginCodeAnalysisObjectList; calling it with an IAsyncResult from another
        ''' operation's Begin would misread the reply slots.
        ''' </summary>
        Public Function EndCodeAnalysisObjectList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds strMessage because it is the only output after the return value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as CodeAnalysisObjectList, with an extra leading strType argument sent before
        ''' the access code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScorecardChartSetting", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScorecardChartSetting(ByVal strType As String, ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strType goes first in the array, matching its declaration position, and the message
            ' is third.
            Dim results() As Object = Me.Invoke("GetScorecardChartSetting", New Object() {strType, strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so it comes back at index 1 regardless of its position in
            ' the request.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request array is identical to the synchronous version, so both paths send the same
        ''' XML.
        ''' </summary>
        Public Function BeginGetScorecardChartSetting(ByVal strType As String, ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetScorecardChartSetting", New Object() {strType, strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the message and table exactly as GetScorecardChartSetting does.
        ''' </summary>
        Public Function EndGetScorecardChartSetting(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply may carry several tables. The
        ''' locations, SKUs, owners and dates are all sent as strings, and the service parses them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EcrateCenterRun", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EcrateCenterRun(ByVal strAccessCode As String, ByVal intEcrateCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' All 18 arguments are sent. The two ByRef ones are intTotalRecCount (14th) and
            ' strMessage (16th); their current values go out with the request.
            Dim results() As Object = Me.Invoke("EcrateCenterRun", New Object() {strAccessCode, intEcrateCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            ' Reply positions depend only on the order of the ByRef parameters, not on their place
            ' in the request. intTotalRecCount is the first of them, so it is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter and is read from index 2, even though
            ' strUserName sits between the two in the request.
            strMessage = CType(results(2),String)
            ' The DataSet at index 0 is cast directly; a reply of another type would make CType
            ' throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The ByVal copies of intTotalRecCount and strMessage are only transmitted; read the
        ''' returned values through EndEcrateCenterRun.
        ''' </summary>
        Public Function BeginEcrateCenterRun(ByVal strAccessCode As String, ByVal intEcrateCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay aligned with EcrateCenterRun, because the same
            ' serializer metadata drives both calls.
            Return Me.BeginInvoke("EcrateCenterRun", New Object() {strAccessCode, intEcrateCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers the DataSet, the total count and the message from the completed asynchronous
        ''' call.
        ''' </summary>
        Public Function EndEcrateCenterRun(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 and index 2 mirror the synchronous unpacking, so the two code paths return
            ' identical values.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same parameter layout as EcrateCenterRun, with intTireCenterID in the second position.
        ''' It calls a separate operation with its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TireCenterRun", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TireCenterRun(ByVal strAccessCode As String, ByVal intTireCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' The 18-element array mirrors the EcrateCenterRun request. intTotalRecCount is 14th
            ' and strMessage 16th.
            Dim results() As Object = Me.Invoke("TireCenterRun", New Object() {strAccessCode, intTireCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            ' As in EcrateCenterRun, the count is the first ByRef output and is read from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows at slot 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for TireCenterRun. Output parameters are sent by value and returned
        ''' through EndTireCenterRun.
        ''' </summary>
        Public Function BeginTireCenterRun(ByVal strAccessCode As String, ByVal intTireCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal strPalletSerialSearch As String, ByVal strProductSerialSearch As String, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TireCenterRun", New Object() {strAccessCode, intTireCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, strPalletSerialSearch, strProductSerialSearch, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the DataSet and both outputs with the 0, 1, 2 layout.
        ''' </summary>
        Public Function EndTireCenterRun(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable; the only output besides it is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAdminFunctionsColumns", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAdminFunctionsColumns(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five arguments are sent, with strMessage second.
            Dim results() As Object = Me.Invoke("GetAdminFunctionsColumns", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage comes back at index 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts GetAdminFunctionsColumns without blocking. The message sent here is only the
        ''' outgoing value.
        ''' </summary>
        Public Function BeginGetAdminFunctionsColumns(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAdminFunctionsColumns", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginGetAdminFunctionsColumns and fills strMessage from
        ''' slot 1.
        ''' </summary>
        Public Function EndGetAdminFunctionsColumns(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub, so the service returns no value, only the in/out message.
        ''' jsonColumnValue is forwarded as an ordinary string and is not parsed on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProcessAdminFunction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProcessAdminFunction(ByVal strAccessCode As String, ByVal intAdminFunctionID As Integer, ByVal intFlagTypeId As Integer, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal jsonColumnValue As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Ten arguments are sent. The integer IDs, the JSON text and the current strMessage
            ' are all serialized into the request.
            Dim results() As Object = Me.Invoke("ProcessAdminFunction", New Object() {strAccessCode, intAdminFunctionID, intFlagTypeId, intSKUId, intLocationId, jsonColumnValue, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so strMessage, the sole ByRef parameter, is at index 0
            ' rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A Function even though the synchronous form is a Sub, because it must hand back the
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginProcessAdminFunction(ByVal strAccessCode As String, ByVal intAdminFunctionID As Integer, ByVal intFlagTypeId As Integer, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal jsonColumnValue As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProcessAdminFunction", New Object() {strAccessCode, intAdminFunctionID, intFlagTypeId, intSKUId, intLocationId, jsonColumnValue, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ProcessAdminFunction; as in the synchronous form, the message is read from
        ''' index 0.
        ''' </summary>
        Public Sub EndProcessAdminFunction(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same signature shape as GetAdminFunctionsColumns and returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DevelopmentMethodsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DevelopmentMethodsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is second of five arguments and is sent with its current value.
            Dim results() As Object = Me.Invoke("DevelopmentMethodsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Return at 0, message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Request array matches the synchronous call, so the same metadata serializes it.
        ''' </summary>
        Public Function BeginDevelopmentMethodsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DevelopmentMethodsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with BeginDevelopmentMethodsList; reads the message from index 1.
        ''' </summary>
        Public Function EndDevelopmentMethodsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends strPrivateNotes to be stored against intLocationID and returns only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLocationPrivateNotes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveLocationPrivateNotes(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strPrivateNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven arguments go out, with the notes text third and strMessage fourth.
            Dim results() As Object = Me.Invoke("SaveLocationPrivateNotes", New Object() {strAccessCode, intLocationID, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the save asynchronously. The notes are sent as soon as the request is issued.
        ''' </summary>
        Public Function BeginSaveLocationPrivateNotes(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strPrivateNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveLocationPrivateNotes", New Object() {strAccessCode, intLocationID, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, consistent with the synchronous Sub.
        ''' </summary>
        Public Sub EndSaveLocationPrivateNotes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strRTI is sent as the second argument. A DataTable comes back along with the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelGetAllRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelGetAllRTIs(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments go out, with the message third.
            Dim results() As Object = Me.Invoke("MasterLabelGetAllRTIs", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous request carries the same six values in the same order.
        ''' </summary>
        Public Function BeginMasterLabelGetAllRTIs(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelGetAllRTIs", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes MasterLabelGetAllRTIs and unpacks the table and message.
        ''' </summary>
        Public Function EndMasterLabelGetAllRTIs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The numeric identifiers and the quantity are Long, so they serialize as 64-bit integers.
        ''' Only strMessage returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipASNWithMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipASNWithMethod(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngMethodID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Thirteen arguments are sent, with strMessage tenth; the order must match the
            ' parameter list exactly.
            Dim results() As Object = Me.Invoke("ShipASNWithMethod", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, lngMethodID, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub, this operation returns the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the shipment call asynchronously. strMessage is passed by value and its reply
        ''' comes through EndShipASNWithMethod.
        ''' </summary>
        Public Function BeginShipASNWithMethod(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngMethodID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipASNWithMethod", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, lngMethodID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0 of the completed reply.
        ''' </summary>
        Public Sub EndShipASNWithMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged and filtered grid query. The caller supplies start and end record positions, a
        ''' date range as strings, a filter string and sort settings, and receives one page plus the
        ''' total count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemMonitorGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemMonitorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen arguments are sent. intTotalRecCount is ninth and strMessage tenth; both
            ' carry their current values out.
            Dim results() As Object = Me.Invoke("SystemMonitorGridView", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is the first ByRef parameter, so it is at reply index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage, the second ByRef parameter, is at index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request array matches SystemMonitorGridView, so paging, filter and sort values are
        ''' sent identically.
        ''' </summary>
        Public Function BeginSystemMonitorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SystemMonitorGridView", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the page and fills the count and message using the same 0, 1, 2 slots.
        ''' </summary>
        Public Function EndSystemMonitorGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like SystemMonitorGridView, with a Long longSystemMonitorId inserted as the fourth
        ''' argument to narrow the query.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemMonitorLogsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemMonitorLogsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal longSystemMonitorId As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fourteen arguments are sent. The inserted id shifts intTotalRecCount to tenth and
            ' strMessage to eleventh position.
            Dim results() As Object = Me.Invoke("SystemMonitorLogsGridView", New Object() {strAccessCode, intStartRec, intEndRec, longSystemMonitorId, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply slots are unaffected by that shift: the count is still the first ByRef
            ' parameter, at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is still at index 2, because only the order among ByRef parameters
            ' decides the slot.
            strMessage = CType(results(2),String)
            ' The DataTable at index 0 holds the requested page of log rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

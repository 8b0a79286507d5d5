' Client-side SOAP proxy that lets callers reach a remote web service's email, location snapshot,
' SKU minimum, test session and device operations as ordinary method calls. Each operation comes
' as three methods: a blocking call that runs Invoke, plus a Begin/End pair that starts the same
' request asynchronously and later collects it. The base SoapHttpClientProtocol handles
' serialization, the HTTP transport and fault handling. The protocol hands results back as one
' object array whose first slot holds the return value, with every ByRef parameter following in
' declaration order. Callers unpack that array by position.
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
        ''' The attribute sets the SOAP action and request/response namespaces, with literal,
        ''' wrapped message encoding. Invoke looks up this method by the name string it is given, so
        ''' the string and the method name must match exactly, misspelling included, for the
        ''' serializer to find the attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveIndtroductionMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveIndtroductionMail(ByVal strAccessCode As String, ByVal id As Integer, ByVal emailto As String, ByVal additionalemail As String, ByVal emailsubject As String, ByVal iscomplete As Boolean, ByVal emailText As String, ByVal status As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal locationid As Integer, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The object array must list the arguments in the same order as this method's
            ' parameters, because the serializer maps them by position onto the wrapped request
            ' element. strMessage is sent in as well as received because it is ByRef.
            Dim results() As Object = Me.Invoke("SaveIndtroductionMail", New Object() {strAccessCode, id, emailto, additionalemail, emailsubject, iscomplete, emailText, status, strMessage, strModuleName, locationid, strPageName, strUserName})
            ' Slot 0 carries the Boolean return value, so the first out value, strMessage, comes
            ' back in slot 1.
            strMessage = CType(results(1),String)
            ' A SOAP fault never reaches this line, because Invoke raises it as an exception
            ' instead. Converting a Nothing result to Boolean with CType would give False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This starts the same request without blocking and returns at once. strMessage is taken
        ''' ByVal here because its reply value only becomes available when EndSaveIndtroductionMail
        ''' is called with the returned IAsyncResult.
        ''' </summary>
        Public Function BeginSaveIndtroductionMail(ByVal strAccessCode As String, ByVal id As Integer, ByVal emailto As String, ByVal additionalemail As String, ByVal emailsubject As String, ByVal iscomplete As Boolean, ByVal emailText As String, ByVal status As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal locationid As Integer, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveIndtroductionMail", New Object() {strAccessCode, id, emailto, additionalemail, emailsubject, iscomplete, emailText, status, strMessage, strModuleName, locationid, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this exactly once with the IAsyncResult from the matching Begin call. It blocks
        ''' until the reply arrives and then unpacks it the same way as the synchronous version.
        ''' </summary>
        Public Function EndSaveIndtroductionMail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke rethrows any transport error or SOAP fault raised during the asynchronous
            ' call, so callers must handle exceptions here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result layout matches the synchronous call: the return value is in slot 0 and
            ' strMessage is in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This requests a whole DataSet, which may hold several tables, for a location and status
        ''' ID pair. The reply is deserialized straight into System.Data types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSnapshot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSnapshot(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataSet
            ' Only strMessage is ByRef here, so the reply array has exactly two slots: the DataSet
            ' and then the message.
            Dim results() As Object = Me.Invoke("LocationSnapshot", New Object() {strAccessCode, lngLocationID, lngStatusID, strModuleName, strUsername, strMessage})
            ' strMessage is read back before the return value. This order is only for assignment
            ' and does not affect which slot holds which value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin variant mirrors the synchronous signature, adding callback and asyncState at
        ''' the end. asyncState is handed back untouched on the IAsyncResult.
        ''' </summary>
        Public Function BeginLocationSnapshot(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationSnapshot", New Object() {strAccessCode, lngLocationID, lngStatusID, strModuleName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The caller's strMessage is overwritten with the server's reply message once the
        ''' asynchronous request completes.
        ''' </summary>
        Public Function EndLocationSnapshot(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Unlike LocationSnapshot, this returns a single DataTable. Its ByRef message sits in the
        ''' middle of the parameter list, but that position has no effect on the result layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSnapshotDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSnapshotDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strType As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is sixth in the request array because request order follows parameter
            ' order. Reply order is different and lists only the return value and the ByRef
            ' values.
            Dim results() As Object = Me.Invoke("LocationSnapshotDetail", New Object() {strAccessCode, lngLocationID, lngStatusID, strType, intSKUID, strMessage, strModuleName, strUserName})
            ' Even though strMessage is the sixth parameter, it is the first ByRef parameter, so
            ' it comes back in slot 1 right after the DataTable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intSKUID and strType are passed through unchanged. Any filtering by type or SKU happens
        ''' on the server.
        ''' </summary>
        Public Function BeginLocationSnapshotDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strType As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationSnapshotDetail", New Object() {strAccessCode, lngLocationID, lngStatusID, strType, intSKUID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot layout matches LocationSnapshotDetail: the table is in slot 0 and the message in
        ''' slot 1.
        ''' </summary>
        Public Function EndLocationSnapshotDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a DataTable query keyed only by location ID. Its ByRef message is the last
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUMinimum", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUMinimum(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            ' The request array is five items long and in declaration order. Adding or reordering
            ' a parameter means updating this array and the Begin array together.
            Dim results() As Object = Me.Invoke("SKUMinimum", New Object() {strAccessCode, lngLocationID, strModuleName, strUsername, strMessage})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin form takes strMessage by value, so any value the caller puts in it is only
        ''' sent to the server and is never written back here.
        ''' </summary>
        Public Function BeginSKUMinimum(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUMinimum", New Object() {strAccessCode, lngLocationID, strModuleName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this after BeginSKUMinimum completes to get the table and message.
        ''' </summary>
        Public Function EndSKUMinimum(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the reply has no return value slot. Slot 0 holds the first ByRef
        ''' parameter instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTestSessionIsMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTestSessionIsMaster(ByVal strAccessCode As String, ByVal barcode As String, ByVal testid As Integer, ByRef strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The barcode and testid are sent along with the common access code, module, page and
            ' user fields that every operation in this proxy carries.
            Dim results() As Object = Me.Invoke("UpdateTestSessionIsMaster", New Object() {strAccessCode, barcode, testid, strmessage, strModuleName, strPageName, strUserName})
            ' With no return value, strmessage is read from slot 0. Reading slot 1 here would go
            ' past the end of the array.
            strmessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Even though the synchronous form is a Sub, the Begin form is a Function because it has
        ''' to hand back the IAsyncResult the End call needs.
        ''' </summary>
        Public Function BeginUpdateTestSessionIsMaster(ByVal strAccessCode As String, ByVal barcode As String, ByVal testid As Integer, ByVal strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateTestSessionIsMaster", New Object() {strAccessCode, barcode, testid, strmessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This completes the request and fills strmessage from slot 0, following the same layout
        ''' as the synchronous Sub.
        ''' </summary>
        Public Sub EndUpdateTestSessionIsMaster(ByVal asyncResult As System.IAsyncResult, ByRef strmessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strmessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This is a Sub carrying a test master ID, a group name and a test ID. Its only output is
        ''' the ByRef strmessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestSaveGroupName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TestSaveGroupName(ByVal strAccessCode As String, ByVal testmasterid As Integer, ByVal groupname As String, ByVal testid As Integer, ByRef strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The argument order mirrors the parameter list exactly: testmasterid comes before
            ' groupname, which comes before testid.
            Dim results() As Object = Me.Invoke("TestSaveGroupName", New Object() {strAccessCode, testmasterid, groupname, testid, strmessage, strModuleName, strPageName, strUserName})
            strmessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This starts the group name save asynchronously. Pass the returned IAsyncResult to
        ''' EndTestSaveGroupName.
        ''' </summary>
        Public Function BeginTestSaveGroupName(ByVal strAccessCode As String, ByVal testmasterid As Integer, ByVal groupname As String, ByVal testid As Integer, ByVal strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestSaveGroupName", New Object() {strAccessCode, testmasterid, groupname, testid, strmessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the save finishes and rethrows any fault. Then it copies the reply
        ''' message from slot 0.
        ''' </summary>
        Public Sub EndTestSaveGroupName(ByVal asyncResult As System.IAsyncResult, ByRef strmessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strmessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This sends a delete request for one device ID. The only thing returned is the server's
        ''' message through the ByRef parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeviceDelete(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The device ID is a Long, so it is serialized as a 64-bit integer element.
            Dim results() As Object = Me.Invoke("DeviceDelete", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This starts the delete without waiting. The device is only known to be processed once
        ''' EndDeviceDelete returns without an exception.
        ''' </summary>
        Public Function BeginDeviceDelete(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceDelete", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the message because DeviceDelete has no return value.
        ''' </summary>
        Public Sub EndDeviceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This returns a full DataSet for one device and shares its parameter shape with
        ''' DeviceDelete and DeviceImageDetail.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The request array is identical to DeviceDelete's except for the operation name. Only
            ' the name string selects which SOAP action is sent.
            Dim results() As Object = Me.Invoke("DeviceDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This is the asynchronous start of the device detail lookup.
        ''' </summary>
        Public Function BeginDeviceDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is in slot 0 and the message in slot 1, as in the synchronous DeviceDetail.
        ''' </summary>
        Public Function EndDeviceDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This has the same inputs as DeviceDetail but returns a single DataTable instead of a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceImageDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceImageDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The reply's slot 0 must deserialize as a DataTable. CType raises an
            ' InvalidCastException if the object there is of another type.
            Dim results() As Object = Me.Invoke("DeviceImageDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This starts the image detail request. End it with EndDeviceImageDetail.
        ''' </summary>
        Public Function BeginDeviceImageDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceImageDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This unpacks the table from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndDeviceImageDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a paged, filtered and sorted query: intStartRec and intEndRec bound the page,
        ''' and filterDynamic, sortcolumn and sortdir are passed through as strings. It has two
        ''' ByRef outputs, the total record count and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is also sent in the request because it is ByRef. Its input value is
            ' passed along, and the server's value replaces it on return.
            Dim results() As Object = Me.Invoke("DeviceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Output slots follow ByRef declaration order: intTotalRecCount comes before
            ' strMessage, so it is in slot 1. For example, a reply of {table, 250, "OK"} sets the
            ' count to 250 and the message to "OK".
            intTotalRecCount = CType(results(1),Integer)
            ' The message is in slot 2 because intTotalRecCount occupies slot 1.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef parameters become ByVal inputs here. Their reply values are only delivered
        ''' through EndDeviceGridView.
        ''' </summary>
        Public Function BeginDeviceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method declares its ByRef outputs in the same order as the reply slots: the
        ''' count and then the message.
        ''' </summary>
        Public Function EndDeviceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Swapping the reads on this line and the next would fail, because CType on a String
            ' message to Integer throws an InvalidCastException unless the text happens to be
            ' numeric.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a lookup with no filtering inputs beyond the common access code, module, page
        ''' and user fields. It returns a DataTable and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceStatuses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceStatuses(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array has five elements. strMessage sits second because it is the second
            ' parameter.
            Dim results() As Object = Me.Invoke("DeviceStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is the asynchronous start of the device status lookup.
        ''' </summary>
        Public Function BeginDeviceStatuses(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the table and slot 1 the message.
        ''' </summary>
        Public Function EndDeviceStatuses(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This has the same shape as DeviceStatuses. Only the operation name and SOAP action
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceFunctions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceFunctions(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must match the method name so Invoke picks up this
            ' method's SOAP action.
            Dim results() As Object = Me.Invoke("DeviceFunctions", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This starts the device functions lookup. Finish it with EndDeviceFunctions.
        ''' </summary>
        Public Function BeginDeviceFunctions(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceFunctions", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This completes the lookup and returns the table, copying the message out.
        ''' </summary>
        Public Function EndDeviceFunctions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is another parameterless lookup with the same layout as DeviceStatuses and
        ''' DeviceFunctions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceFunctionStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceFunctionStatus(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is identical to the other two lookups, so the request bodies
            ' differ only in their wrapper element name.
            Dim results() As Object = Me.Invoke("DeviceFunctionStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is the asynchronous start of the function status lookup.
        ''' </summary>
        Public Function BeginDeviceFunctionStatus(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceFunctionStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndDeviceFunctionStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub that sends a full device record of 22 fields, ahead of the ByRef message
        ''' and the module and page names. Here strUsername appears among the record fields rather
        ''' than at the end as in other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeviceSave(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSerialNumber As String, ByVal lngDeviceCategoryID As Long, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strOSVersion As String, ByVal strAppVersion As String, ByVal strIPAddress As String, ByVal strUsername As String, ByVal bitActive As Boolean, ByVal intStatus As Integer, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strUserNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The 25 arguments must stay in exactly this order, because wrapped literal
            ' serialization maps them by position onto the parameters of this method.
            ' dtDateInstalled is a Date value type, so it is always sent, even when it holds its
            ' default value.
            Dim results() As Object = Me.Invoke("DeviceSave", New Object() {strAccessCode, lngDeviceID, strSerialNumber, lngDeviceCategoryID, lngLocationID, strManufacturer, strModelNumber, strOSVersion, strAppVersion, strIPAddress, strUsername, bitActive, intStatus, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strUserNotes, strMessage, strModuleName, strPageName})
            ' With no return value, slot 0 holds strMessage, the only ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Begin form has the same 25 fields plus callback and asyncState. strMessage is passed
        ''' by value and its reply comes through EndDeviceSave.
        ''' </summary>
        Public Function BeginDeviceSave(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSerialNumber As String, ByVal lngDeviceCategoryID As Long, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strOSVersion As String, ByVal strAppVersion As String, ByVal strIPAddress As String, ByVal strUsername As String, ByVal bitActive As Boolean, ByVal intStatus As Integer, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strUserNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceSave", New Object() {strAccessCode, lngDeviceID, strSerialNumber, lngDeviceCategoryID, lngLocationID, strManufacturer, strModelNumber, strOSVersion, strAppVersion, strIPAddress, strUsername, bitActive, intStatus, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strUserNotes, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This waits for the save to finish and rethrows any fault that occurred during the
        ''' asynchronous call.
        ''' </summary>
        Public Sub EndDeviceSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from slot 0 because DeviceSave returns no value of its own.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

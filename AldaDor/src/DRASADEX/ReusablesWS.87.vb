Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match what the service
        ''' publishes. With Wrapped and Literal, each argument travels as a child element named
        ''' after its parameter, so renaming a parameter changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationUsers(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method by the name passed in and pairs the array with its
            ' parameters by position, so the array order has to follow the signature exactly. The
            ' two ByRef values are sent in the request as well, carrying whatever the caller put
            ' in them.
            Dim results() As Object = Me.Invoke("LocationUsers", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The response array holds the return value at index 0, then the ByRef parameters in
            ' declaration order, which here puts the count before the message.
            intTotalRecCount = CType(results(1),Integer)
            ' If Invoke throws, for a SOAP fault or a network failure, these assignments never
            ' run. The caller's count and message then keep the values they went in with.
            strMessage = CType(results(2),String)
            ' When the response carries no table the cast yields Nothing, so callers have to allow
            ' for a Nothing result as well as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are taken by value here because they are only sent. The values the
        ''' server returns are read in EndLocationUsers.
        ''' </summary>
        Public Function BeginLocationUsers(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the same values in the same order as the synchronous call, since
            ' the request is built from the LocationUsers signature.
            Return Me.BeginInvoke("LocationUsers", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results from EndInvoke have the same layout as those from Invoke, so the indices
        ''' below must agree with those in LocationUsers.
        ''' </summary>
        Public Function EndLocationUsers(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any failure from the request here, and then neither ByRef value
            ' is assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result array has the table at index 0, then the ByRef values in signature order,
            ' the same layout LocationUsers reads. If results(1) is Nothing, CType converts it to
            ' 0 instead of throwing, so a count the server left out arrives as zero.
            intTotalRecCount = CType(results(1),Integer)
            ' The caller's message is overwritten every time this line runs. A response with no
            ' message sets it to Nothing, not to an empty string.
            strMessage = CType(results(2),String)
            ' A DataTable cast of Nothing gives Nothing, so asynchronous callers need the same
            ' Nothing check as users of LocationUsers.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The action string, the method name and the name given to Invoke below all have to stay
        ''' in step. Invoke locates this method's metadata by that name, and the attribute supplies
        ''' the action and namespaces sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationVirtualInventory(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is the one LocationUsers uses: access code, the two record
            ' bounds, location ID, filter, sort column, sort direction, then count and message at
            ' array indices 7 and 8, and finally module name and user name.
            Dim results() As Object = Me.Invoke("LocationVirtualInventory", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The count sits at index 1 because it is the first ByRef parameter in the signature.
            ' The message is the second.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is assigned only after the count cast succeeds. If that cast throws, the
            ' caller's message keeps the value it went in with.
            strMessage = CType(results(2),String)
            ' The returned table is whatever the SOAP serializer built from the response. No rows
            ' or columns are checked here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are plain ByVal inputs here, so the caller's variables are never
        ''' written. The server's values come back only through EndLocationVirtualInventory.
        ''' </summary>
        Public Function BeginLocationVirtualInventory(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns without waiting for the server. The callback, if given, runs
            ' when the response arrives, and asyncState travels unchanged to the IAsyncResult so
            ' the callback can identify the call.
            Return Me.BeginInvoke("LocationVirtualInventory", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from the matching BeginLocationVirtualInventory call on this same
        ''' proxy. The ByRef pair follows the count-then-message order of the synchronous call.
        ''' </summary>
        Public Function EndLocationVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the request to finish if it is still running, then either
            ' returns the result array or rethrows the failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is index 1, as in LocationVirtualInventory.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is index 2.
            strMessage = CType(results(2),String)
            ' The table is index 0 and may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The action and namespaces in the attribute must match the service's published contract
        ''' for LocationShipments. A mismatch is reported by the server, usually as a SOAP fault
        ''' thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The eleven values go out in signature order, including the caller's current count
            ' and message, because those two are ByRef and therefore part of the request as well
            ' as the response.
            Dim results() As Object = Me.Invoke("LocationShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' Example: if the caller passes a count of 0 and the server answers 57, the caller's
            ' variable holds 57 after this line.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count in the response layout, so it is read from index 2.
            strMessage = CType(results(2),String)
            ' Callers should allow for a Nothing table as well as an empty one.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Callers pass their current count and message as values. The updated ones are only
        ''' obtainable through EndLocationShipments.
        ''' </summary>
        Public Function BeginLocationShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The object array must keep the exact order of the synchronous LocationShipments
            ' signature, since the request is serialized from that method's parameter list.
            Return Me.BeginInvoke("LocationShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use the IAsyncResult from BeginLocationShipments on this proxy. The ByRef order here is
        ''' count first, then message.
        ''' </summary>
        Public Function EndLocationShipments(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Any SOAP fault or network failure from the request surfaces here, before either
            ' ByRef value is touched.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count comes from index 1. A Nothing there becomes 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes from index 2.
            strMessage = CType(results(2),String)
            ' The table comes from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute binds this method to the LocationAudits action with document/literal,
        ''' wrapped messages. The parameter names below are therefore part of the wire format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationAudits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationAudits(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Positions 3 and 4 of the array hold the location ID, then the filter. That is the
            ' common order, unlike LocationInvoices.
            Dim results() As Object = Me.Invoke("LocationAudits", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The count is at index 1 because it is the first ByRef parameter.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2 because it is the second.
            strMessage = CType(results(2),String)
            ' No conversion is applied to the table beyond the cast. Nothing passes through
            ' unchanged.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This mirrors the synchronous parameter list with the ByRef values made ByVal. The
        ''' callback and asyncState are appended for the asynchronous pattern.
        ''' </summary>
        Public Function BeginLocationAudits(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke takes the same operation name as Invoke, so both paths send the same
            ' LocationAudits request.
            Return Me.BeginInvoke("LocationAudits", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BeginLocationAudits. The count and message are filled
        ''' from the server's response.
        ''' </summary>
        Public Function EndLocationAudits(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until completion when called before the callback fires.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is index 2.
            strMessage = CType(results(2),String)
            ' The table is index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The action is LocationContracts, and the parameter list matches the paged-call layout
        ''' with the count before the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationContracts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationContracts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The caller's count and message are serialized into the request as they stand at call
            ' time.
            Dim results() As Object = Me.Invoke("LocationContracts", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' A Nothing count converts to 0 instead of raising an error.
            intTotalRecCount = CType(results(1),Integer)
            ' A Nothing message stays Nothing.
            strMessage = CType(results(2),String)
            ' The table cast yields Nothing when the response holds none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here the ByRef values from the synchronous method arrive ByVal. EndLocationContracts
        ''' returns the server's count and message.
        ''' </summary>
        Public Function BeginLocationContracts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must stay identical to the LocationContracts signature.
            Return Me.BeginInvoke("LocationContracts", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef pair is in count-then-message order, matching the indices below.
        ''' </summary>
        Public Function EndLocationContracts(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows request failures here, so the ByRef values stay unassigned on
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' The table is read from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The LocationSupplyPlanning action uses the same eleven-parameter paged layout as
        ''' LocationUsers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSupplyPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSupplyPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' As in the other paged calls, array indices 7 and 8 carry the count and message to
            ' the server.
            Dim results() As Object = Me.Invoke("LocationSupplyPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' Example: a response count of 0 with a table of 0 rows means the server found
            ' nothing, as opposed to a Nothing table.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is taken from index 2, after the count.
            strMessage = CType(results(2),String)
            ' The table is returned as cast, possibly Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only the synchronous method and the End method write the count and message back. This
        ''' Begin method only sends them.
        ''' </summary>
        Public Function BeginLocationSupplyPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is built from the LocationSupplyPlanning signature, so the array order
            ' must match it.
            Return Me.BeginInvoke("LocationSupplyPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair this with BeginLocationSupplyPlanning on the same proxy instance.
        ''' </summary>
        Public Function EndLocationSupplyPlanning(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Failures from the request are raised here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' LocationDemandPlanning follows the same paged layout and count-then-message order as
        ''' LocationUsers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDemandPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDemandPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The eleven values must keep the signature order, or the server receives them under
            ' the wrong element names.
            Dim results() As Object = Me.Invoke("LocationDemandPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The count is written back first, from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is written back second, from index 2.
            strMessage = CType(results(2),String)
            ' The returned table may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are sent as values only. EndLocationDemandPlanning returns the
        ''' server's versions.
        ''' </summary>
        Public Function BeginLocationDemandPlanning(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name matches the synchronous method, so both paths produce the same
            ' request.
            Return Me.BeginInvoke("LocationDemandPlanning", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef order is count then message, matching LocationDemandPlanning.
        ''' </summary>
        Public Function EndLocationDemandPlanning(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for completion and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from index 2.
            strMessage = CType(results(2),String)
            ' Table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike most calls in this class, the message comes before the count here, both in the
        ''' signature and on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDevices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDevices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' In the array the message sits at index 7 and the count at index 8, matching this
            ' method's swapped signature rather than the common paged order.
            Dim results() As Object = Me.Invoke("LocationDevices", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName})
            ' With that order the message is at index 1 and the count at index 2. Copying the
            ' indices from another call would cast the message text to an Integer, which throws
            ' unless the text happens to be numeric.
            strMessage = CType(results(1),String)
            ' The count is the second ByRef parameter here, so it is read from index 2. A Nothing
            ' value converts to 0.
            intTotalRecCount = CType(results(2),Integer)
            ' The table at index 0 may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin signature keeps the message-then-count order so the array below lines up with
        ''' LocationDevices.
        ''' </summary>
        Public Function BeginLocationDevices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Under Option Strict Off, a caller using the common count-then-message order would
            ' pass an Integer as the message and a string as the count. The Integer converts
            ' silently to text, while a non-numeric string fails to convert.
            Return Me.BeginInvoke("LocationDevices", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef order mirrors LocationDevices, so callers pass the message first and the count
        ''' second.
        ''' </summary>
        Public Function EndLocationDevices(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            ' Pass the IAsyncResult from BeginLocationDevices. EndInvoke rethrows any failure
            ' before either ByRef value is set.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message from index 1, matching the swapped order.
            strMessage = CType(results(1),String)
            ' Count from index 2.
            intTotalRecCount = CType(results(2),Integer)
            ' Table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' LocationDockdoors returns to the common order, with the location ID before the filter
        ''' and the count before the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDockdoors", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDockdoors(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array follows that common order, so code copied from LocationDevices would send
            ' the count and message under each other's element names.
            Dim results() As Object = Me.Invoke("LocationDockdoors", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' Count from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from index 2.
            strMessage = CType(results(2),String)
            ' Table from index 0, possibly Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The count and message are sent as values. EndLocationDockdoors returns the server's
        ''' values.
        ''' </summary>
        Public Function BeginLocationDockdoors(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the LocationDockdoors signature.
            Return Me.BeginInvoke("LocationDockdoors", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Use the IAsyncResult from BeginLocationDockdoors. The ByRef order is count then message.
        ''' </summary>
        Public Function EndLocationDockdoors(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Failures from the request surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from index 2.
            strMessage = CType(results(2),String)
            ' Table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here the filter precedes the location ID, the reverse of the other paged calls. Under
        ''' Option Strict Off a caller who swaps them gets no compile error: a Long passed as the
        ''' filter becomes its digits as text, and a numeric filter string becomes a location ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationInvoices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationInvoices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array follows that same filter-then-location order, since its elements are
            ' matched to parameters by position.
            Dim results() As Object = Me.Invoke("LocationInvoices", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The filter and location swap does not affect the ByRef values, so the count is still
            ' at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            ' The table is at index 0 and may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Begin signature keeps the filter-then-location order of LocationInvoices.
        ''' </summary>
        Public Function BeginLocationInvoices(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal lngLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array keeps the filter-then-location order. Reordering it to match the other
            ' calls would send the filter text as the location ID.
            Return Me.BeginInvoke("LocationInvoices", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, lngLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef pair here uses the common count-then-message order, unlike LocationDevices.
        ''' </summary>
        Public Function EndLocationInvoices(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any failure from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from index 2.
            strMessage = CType(results(2),String)
            ' Table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This call takes no paging, filter or sort arguments and returns no count. Only the
        ''' message comes back besides the table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationLocationRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationLocationRole(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only five values are sent: the access code, location ID, message, module name and
            ' user name. The message goes out with whatever the caller put in it.
            Dim results() As Object = Me.Invoke("LocationLocationRole", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' With a single ByRef parameter, the message sits at index 1 and there is no index 2.
            strMessage = CType(results(1),String)
            ' The table at index 0 may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message is only sent here; the one the server returns is read in
        ''' EndLocationLocationRole.
        ''' </summary>
        Public Function BeginLocationLocationRole(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the five-parameter LocationLocationRole signature.
            Return Me.BeginInvoke("LocationLocationRole", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result layout matches LocationLocationRole, with the table at 0 and the message at
        ''' 1.
        ''' </summary>
        Public Function EndLocationLocationRole(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the request and rethrows any failure, leaving strMessage
            ' unchanged.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the only ByRef value for this call.
            strMessage = CType(results(1),String)
            ' The table may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As in LocationDevices, the message precedes the count in both the signature and the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationLoops", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationLoops(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Here the message is at array index 7 and the count at index 8, matching the
            ' LocationLoops signature.
            Dim results() As Object = Me.Invoke("LocationLoops", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName})
            ' So the message is read from index 1 and the count from index 2. Using the order of
            ' the other paged calls would swap them.
            strMessage = CType(results(1),String)
            ' The count is read from index 2. A Nothing value becomes 0 through CType.
            intTotalRecCount = CType(results(2),Integer)
            ' The table is returned as cast, possibly Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The array keeps the message-then-count order so it lines up with the LocationLoops
        ''' signature.
        ''' </summary>
        Public Function BeginLocationLoops(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The server's table, message and count can be read only by passing the returned
            ' IAsyncResult to EndInvoke on this proxy. In that result the message is at index 1
            ' and the count at index 2, as in LocationLoops.
            Return Me.BeginInvoke("LocationLoops", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

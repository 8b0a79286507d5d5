' Client-side proxy for a SOAP web service over HTTP, exposing one remote operation per group of
' methods, each returning a DataSet or DataTable. Each operation has a blocking method that packs
' its arguments into an object array for Invoke, and most also have a BeginX/EndX pair that starts
' the same call with BeginInvoke and collects the reply later with EndInvoke. Every reply is an
' object array: slot 0 holds the return value and the later slots hold the ByRef outputs in
' signature order, which the methods unpack with CType. The endpoint, timeout and credentials come
' from the inherited SoapHttpClientProtocol state, so every call on one instance goes to the same
' service.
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
        ''' The first argument is the SOAPAction header sent with the request, and the two
        ''' namespaces qualify the request and response elements. Wrapped literal style puts all
        ''' parameters inside one element named after the operation. If the service's action or
        ''' namespace changes, these strings must change to match, or the server will not recognise
        ''' the call or the reply will not deserialize.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Demand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Demand(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Invoke finds the method metadata by the name "Demand", serializes the array in the
            ' same positional order as the decorated signature, posts the request and blocks until
            ' the reply arrives. A SOAP fault from the server surfaces here as an exception, so
            ' neither strMessage nor the return value is assigned in that case. strMessage is in
            ' the array because a ByRef parameter is sent as input as well as returned.
            Dim results() As Object = Me.Invoke("Demand", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            ' Invoke returns only the return value and the ByRef parameters, so index 1 is the
            ' first ByRef output. For Demand that is strMessage, the only one, which overwrites
            ' the caller's variable.
            strMessage = CType(results(1),String)
            ' Slot 0 is always the operation's return value; the cast fails at run time if the
            ' service returns a different type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The ByRef message parameter becomes ByVal here, because an asynchronous start cannot
        ''' write back into the caller's variable. The caller must keep the returned IAsyncResult
        ''' and pass it to EndDemand to get the result and the updated message.
        ''' </summary>
        Public Function BeginDemand(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up "Demand" by name, so it reuses the SOAP attribute on the
            ' synchronous Demand method; the argument array must keep exactly the same order as in
            ' Demand. The callback, if given, runs when the response is ready, with asyncState
            ' available on the IAsyncResult.
            Return Me.BeginInvoke("Demand", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once per BeginDemand, with the IAsyncResult it returned; strMessage receives the
        ''' value the service sent back.
        ''' </summary>
        Public Function EndDemand(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' EndInvoke blocks until the call finishes if it has not yet done so, and rethrows any
            ' fault or transport error from the request here instead of in BeginDemand.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same result layout as the synchronous call: slot 1 is the returned message and slot
            ' 0 the DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same parameter list and result layout as Demand, but sent under its own SOAPAction and
        ''' element name, so the service routes it to a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DehireReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DehireReport(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Eleven arguments in declaration order, with strMessage in eighth place; reordering
            ' any of them without changing the signature would send values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("DehireReport", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of DehireReport; pair it with EndDehireReport to read the DataSet and
        ''' the message.
        ''' </summary>
        Public Function BeginDehireReport(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DehireReport", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndDehireReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Blocks until the DehireReport call started by BeginDehireReport is done, then
            ' returns its results as an array laid out like the synchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged and sorted query: the start and end record numbers, the sort column and direction,
        ''' and a dynamic filter string are all sent to the service as given. It has two ByRef
        ''' outputs, intTotalRows and strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Exceptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Exceptions(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngSKUID As Long, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' intTotalRows sits in the array as an input value too, so its current value is
            ' serialized in the request even though the server's answer replaces it.
            Dim results() As Object = Me.Invoke("Exceptions", New Object() {strAccessCode, intStartRec, intEndRec, sortcolumn, sortdir, lngSKUID, strLocationIDs, lngStatusID, lngDateRangeTypeID, strStartDate, strEndDate, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the outputs follow declaration order: intTotalRows comes
            ' before strMessage in the signature, so it is slot 1 and strMessage slot 2. Adding a
            ' new ByRef parameter between them would shift these indexes.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Both ByRef outputs are passed ByVal here, so their values go out in the request but
        ''' nothing is written back until EndExceptions.
        ''' </summary>
        Public Function BeginExceptions(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngSKUID As Long, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Exceptions", New Object() {strAccessCode, intStartRec, intEndRec, sortcolumn, sortdir, lngSKUID, strLocationIDs, lngStatusID, lngDateRangeTypeID, strStartDate, strEndDate, filterDynamic, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three-slot result as Exceptions: slot 0 the DataSet, slot 1 the total row
        ''' count, slot 2 the message.
        ''' </summary>
        Public Function EndExceptions(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType converts the boxed value to Integer; a missing or non-numeric reply element
            ' makes this conversion fail.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes single SKU and location IDs plus a bucket size, an end date and two Long options,
        ''' and returns a DataSet with strMessage as the only ByRef output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Planning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Planning(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The order here (SKU, location, bucket size, end date, dehire, ship time) differs
            ' from Solve, which puts the bucket size before SKU and location; each array must
            ' match its own method.
            Dim results() As Object = Me.Invoke("Planning", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Planning; the message value is only sent, and EndPlanning returns
        ''' the updated one.
        ''' </summary>
        Public Function BeginPlanning(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Planning", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Waits for the Planning call if it is still running and collects the result array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Unlike most operations here, this one returns a single DataTable instead of a DataSet,
        ''' and takes lngReplenishInventory as its second argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Solve", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Solve(ByVal strAccessCode As String, ByVal lngReplenishInventory As Long, ByVal lngBucketSizeID As Long, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve arguments with strMessage ninth; the result still has just two slots, because
            ' the message is the only ByRef parameter.
            Dim results() As Object = Me.Invoke("Solve", New Object() {strAccessCode, lngReplenishInventory, lngBucketSizeID, lngSKUID, lngLocationID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The cast is to DataTable, so a DataSet reply would fail here; EndSolve makes the
            ' same cast.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Solve; EndSolve returns the same DataTable and message.
        ''' </summary>
        Public Function BeginSolve(ByVal strAccessCode As String, ByVal lngReplenishInventory As Long, ByVal lngBucketSizeID As Long, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Solve", New Object() {strAccessCode, lngReplenishInventory, lngBucketSizeID, lngSKUID, lngLocationID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSolve(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any fault raised by the Solve request surfaces from this call, not from BeginSolve.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The repair type ID travels as a String, not a Long, so it goes out unchanged with no
        ''' numeric conversion on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Repairs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Repairs(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is seventh of ten arguments; it is again the only ByRef output, so the
            ' result has slots 0 and 1.
            Dim results() As Object = Me.Invoke("Repairs", New Object() {strAccessCode, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Repairs, which must be finished with EndRepairs.
        ''' </summary>
        Public Function BeginRepairs(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Repairs", New Object() {strAccessCode, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndRepairs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Blocks for the Repairs reply and exposes it with the usual layout: DataSet in slot
            ' 0, message in slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes paging bounds as Long (startrec, endrec), unlike the Integer bounds of Exceptions,
        ''' and puts filterDynamic last, after the caller-identity strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Supply", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Supply(ByVal strAccessCode As String, ByVal startrec As Long, ByVal endrec As Long, ByVal strSKUIDs As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal filterDynamic As String) As System.Data.DataSet
            ' Thirteen arguments; the element order follows the signature exactly, so
            ' filterDynamic is serialized last even though it is a filter value.
            Dim results() As Object = Me.Invoke("Supply", New Object() {strAccessCode, startrec, endrec, strSKUIDs, lngLocationID, lngStatusID, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName, filterDynamic})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Supply; the callback and state are added after filterDynamic.
        ''' </summary>
        Public Function BeginSupply(ByVal strAccessCode As String, ByVal startrec As Long, ByVal endrec As Long, ByVal strSKUIDs As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Supply", New Object() {strAccessCode, startrec, endrec, strSKUIDs, lngLocationID, lngStatusID, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName, filterDynamic}, callback, asyncState)
        End Function
        
        Public Function EndSupply(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Returns the Supply reply: slot 0 the DataSet, slot 1 the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The shortest request here: SKU and location ID lists, one status ID, the message and the
        ''' three caller-identity strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyData(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Eight arguments, with strMessage fifth; its outgoing value is sent and its returned
            ' value read from slot 1.
            Dim results() As Object = Me.Invoke("SupplyData", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of SupplyData, finished by EndSupplyData.
        ''' </summary>
        Public Function BeginSupplyData(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyData", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSupplyData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Waits for and collects the SupplyData reply, rethrowing any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged lookup by part number that returns a DataTable. The record total comes back
        ''' through TotalRecordCount, so the caller gets the total alongside the current page of
        ''' rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandRelationships", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandRelationships(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByRef TotalRecordCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' TotalRecordCount and strMessage both appear as inputs in positions five and six,
            ' matching their places in the signature.
            Dim results() As Object = Me.Invoke("DemandRelationships", New Object() {strAccessCode, strPartNumber, intStartRec, intEndRec, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername})
            ' TotalRecordCount is declared before strMessage, so it is slot 1 and the message slot
            ' 2.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both outputs are ByVal here and come back only through EndDemandRelationships.
        ''' </summary>
        Public Function BeginDemandRelationships(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal TotalRecordCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandRelationships", New Object() {strAccessCode, strPartNumber, intStartRec, intEndRec, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndDemandRelationships(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the DemandRelationships call completes and returns its three-slot
            ' result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, sorted and filtered variant that returns a DataTable, with lngDisplayFilter as an
        ''' extra numeric filter ahead of the SKU and location lists. Outputs are intTotalRec and
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DehireFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DehireFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eighteen arguments; intTotalRec and strMessage are fourteenth and fifteenth, after
            ' filterDynamic and before the caller-identity strings.
            Dim results() As Object = Me.Invoke("DehireFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' First ByRef output in the signature, so slot 1; the message follows in slot 2.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of DehireFiltered; the total and message are only sent here.
        ''' </summary>
        Public Function BeginDehireFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DehireFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndDehireFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the DehireFiltered reply and fills intTotalRec and strMessage from slots 1
            ' and 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter list, order and result layout as DehireFiltered, sent under the
        ''' DemandFiltered action so the service runs a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Because the array order matches DehireFiltered, a change to either signature needs
            ' the same change in its own Invoke array and in its Begin method.
            Dim results() As Object = Me.Invoke("DemandFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of DemandFiltered, finished by EndDemandFiltered.
        ''' </summary>
        Public Function BeginDemandFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataTable from slot 0 and sets the total and the message from slots 1 and 2.
        ''' </summary>
        Public Function EndDemandFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the DemandFiltered call if needed; any error it raised is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Filtered, paged repairs query returning a DataSet, unlike the DataTable of the other
        ''' filtered operations. Here the paging bounds come after the date range rather than near
        ''' the front, and only this blocking form is offered.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairsFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairsFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' intTotalRec and strMessage are thirteenth and fourteenth of seventeen arguments,
            ' directly after filterDynamic.
            Dim results() As Object = Me.Invoke("RepairsFiltered", New Object() {strAccessCode, lngDisplayFilter, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRec is declared before strMessage, so it is read from slot 1 and the message
            ' from slot 2.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The cast is to DataSet, matching this method's return type rather than the DataTable
            ' used by DehireFiltered and DemandFiltered.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace

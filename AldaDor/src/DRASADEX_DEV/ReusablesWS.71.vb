' Wraps a remote SOAP service so that planning, solving, repairs, supply, demand, dehire and
' freight-lane queries can be called as ordinary methods that return ADO.NET DataSet or DataTable
' results. Each operation has a blocking method, marked with a document/literal wrapped SOAP
' attribute, and a Begin/End pair for asynchronous use. All of them go through the inherited
' Invoke, BeginInvoke and EndInvoke of SoapHttpClientProtocol. Arguments travel as an object array
' in declaration order. Replies come back as an object array whose slot 0 is the return value,
' followed by the by-reference outputs in declaration order. Connection settings such as Url
' belong to the inherited base, so every call made on one instance shares them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Microsoft.VisualBasic


Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts Planning without blocking. strMessage is taken by value because the reply's copy
        ''' can only be read in EndPlanning. The callback runs when the reply arrives, and
        ''' asyncState comes back unchanged on the returned IAsyncResult so the caller can match
        ''' replies to requests.
        ''' </summary>
        Public Function BeginPlanning(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngBucketSizeID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name is how BeginInvoke finds the request and reply layout on this
            ' client type, so it must match exactly. The eleven values must keep the parameter
            ' order, because each one is serialized positionally into its named element.
            Return Me.BeginInvoke("Planning", New Object() {strAccessCode, lngSKUID, lngLocationID, lngBucketSizeID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply to BeginPlanning has arrived. A SOAP fault or transport error
        ''' raised during the call surfaces here as an exception, not in BeginPlanning.
        ''' </summary>
        Public Function EndPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' The result array is valid only for the IAsyncResult that BeginPlanning returned. The
            ' slot layout read below belongs to that operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the only by-reference output of Planning. Copying it into strMessage is
            ' what hands the service's message back to the caller.
            strMessage = CType(results(1),String)
            ' The return value is always in slot 0. A reply holding something other than a DataSet
            ' makes this cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' With wrapped literal style, the request body is one element named after the operation,
        ''' holding one child per parameter in declaration order. Renaming or reordering parameters
        ''' therefore changes the XML the service receives. The SOAPAction and both namespaces here
        ''' must match what the service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Solve", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Solve(ByVal strAccessCode As String, ByVal lngReplenishInventory As Long, ByVal lngBucketSizeID As Long, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Blocks until the service replies. Solve orders bucket size before SKU and location,
            ' while Planning puts SKU and location first, so argument lists cannot be copied
            ' between the two operations. strMessage goes out as input as well, because a ByRef
            ' parameter is sent in the request and read back from the reply.
            Dim results() As Object = Me.Invoke("Solve", New Object() {strAccessCode, lngReplenishInventory, lngBucketSizeID, lngSKUID, lngLocationID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is [DataTable, message]. Assigning slot 1 to strMessage updates the
            ' caller's variable through the ByRef parameter.
            strMessage = CType(results(1),String)
            ' Solve yields a DataTable, whereas Planning yields a DataSet, so a caller moving
            ' between them must change the receiving type.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same argument order as Solve. callback and asyncState stay on the client and
        ''' are never serialized.
        ''' </summary>
        Public Function BeginSolve(ByVal strAccessCode As String, ByVal lngReplenishInventory As Long, ByVal lngBucketSizeID As Long, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strEndDate As String, ByVal lngDehire As Long, ByVal lngShipTime As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Solve", New Object() {strAccessCode, lngReplenishInventory, lngBucketSizeID, lngSKUID, lngLocationID, strEndDate, lngDehire, lngShipTime, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the IAsyncResult returned by BeginSolve, since EndInvoke resolves the reply
        ''' against the operation that started it.
        ''' </summary>
        Public Function EndSolve(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot layout as the blocking Solve, with the message in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Location IDs and the repair type are passed as text and reach the service unchanged. Any
        ''' parsing of those strings happens on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Repairs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Repairs(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Ten values, with lngDateRangeTypeID as the only numeric one. strMessage sits
            ' seventh, and that position is where the service expects it.
            Dim results() As Object = Me.Invoke("Repairs", New Object() {strAccessCode, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName})
            ' Repairs has no count output, so the message is the sole extra slot.
            strMessage = CType(results(1),String)
            ' Returns the DataSet as-is. If the reply slot is Nothing, the caller receives
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Mirrors Repairs, except that strMessage is by value because its reply value is only read
        ''' in EndRepairs.
        ''' </summary>
        Public Function BeginRepairs(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must stay identical to the one in Repairs, because both resolve
            ' to the same operation layout.
            Return Me.BeginInvoke("Repairs", New Object() {strAccessCode, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRepairs call and rethrows any fault recorded while the request was in
        ''' flight.
        ''' </summary>
        Public Function EndRepairs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message again sits in slot 1 because strMessage is the operation's single ByRef
            ' parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Supply is paged by startrec and endrec. These are Long here, while the filtered
        ''' operations declare Integer bounds, and each is serialized as the XML type of its
        ''' declared .NET type. The client does no range check, so an end bound below the start is
        ''' sent unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Supply", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Supply(ByVal strAccessCode As String, ByVal startrec As Long, ByVal endrec As Long, ByVal strSKUIDs As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal filterDynamic As String) As System.Data.DataSet
            ' filterDynamic comes last, after the logging values, matching its place in the
            ' signature. Moving it in only one of the two would send every later value under the
            ' wrong element.
            Dim results() As Object = Me.Invoke("Supply", New Object() {strAccessCode, startrec, endrec, strSKUIDs, lngLocationID, lngStatusID, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName, filterDynamic})
            ' Supply returns no total count, so only slots 0 and 1 exist.
            strMessage = CType(results(1),String)
            ' The paged rows come back inside a DataSet rather than a single table.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes all thirteen request values plus the callback and asyncState. The trailing pair
        ''' stays on the client.
        ''' </summary>
        Public Function BeginSupply(ByVal strAccessCode As String, ByVal startrec As Long, ByVal endrec As Long, ByVal strSKUIDs As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array repeats Supply's order exactly, with filterDynamic in the last slot.
            Return Me.BeginInvoke("Supply", New Object() {strAccessCode, startrec, endrec, strSKUIDs, lngLocationID, lngStatusID, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes BeginSupply and restores the message through the ByRef parameter.
        ''' </summary>
        Public Function EndSupply(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The DataSet is cast from slot 0, as in every End method here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' SupplyData takes plural SKU and location ID strings but no paging or sort values. The
        ''' reply is therefore just data plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyData(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Eight values, with the status ID as the only numeric field.
            Dim results() As Object = Me.Invoke("SupplyData", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName})
            ' The message returned by the service replaces whatever value strMessage held before
            ' the call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same order as SupplyData. strMessage is sent as input and is not updated until
        ''' EndSupplyData.
        ''' </summary>
        Public Function BeginSupplyData(ByVal strAccessCode As String, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyData", New Object() {strAccessCode, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginSupplyData. A result from another Begin method
        ''' does not carry this operation's reply.
        ''' </summary>
        Public Function EndSupplyData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Two ByRef outputs, TotalRecordCount and strMessage, make the reply three slots long.
        ''' intStartRec and intEndRec select the page, and the total reports the full match count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandRelationships", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandRelationships(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByRef TotalRecordCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The caller's current TotalRecordCount is serialized too, since ByRef parameters are
            ' sent in the request.
            Dim results() As Object = Me.Invoke("DemandRelationships", New Object() {strAccessCode, strPartNumber, intStartRec, intEndRec, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername})
            ' The output slots follow ByRef declaration order. Example: a reply of [table, 250,
            ' "OK"] sets TotalRecordCount to 250, sets strMessage to "OK" and returns the table.
            TotalRecordCount = CType(results(1),Integer)
            ' The message is in slot 2 here, not slot 1, because the count output comes before it.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both outputs become by-value inputs for the asynchronous start. Their returned values
        ''' are only available from EndDemandRelationships.
        ''' </summary>
        Public Function BeginDemandRelationships(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal TotalRecordCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandRelationships", New Object() {strAccessCode, strPartNumber, intStartRec, intEndRec, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts the same two outputs as ByRef, in the same order as the blocking form, so code
        ''' moving from one form to the other keeps its argument order.
        ''' </summary>
        Public Function EndDemandRelationships(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reading slot 1 as the count depends on TotalRecordCount being declared before
            ' strMessage.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DehireFiltered and DemandFiltered have identical parameter lists and differ only in
        ''' operation name and SOAPAction, so the attribute alone decides which service routine
        ''' runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DehireFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DehireFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eighteen values, with the paging bounds first and the date range before the sort and
            ' filter strings. intTotalRec is serialized as input as well.
            Dim results() As Object = Me.Invoke("DehireFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 carries the total record count for the filtered set, which a pager can use
            ' alongside the requested bounds.
            intTotalRec = CType(results(1),Integer)
            ' The message follows in slot 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument array must stay parallel to DehireFiltered's. A missing or shifted value
        ''' would misalign every following element.
        ''' </summary>
        Public Function BeginDehireFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DehireFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the count and message through ByRef parameters in the same slots as the blocking
        ''' call.
        ''' </summary>
        Public Function EndDehireFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Its shape matches DehireFiltered, so the two operations are interchangeable apart from
        ''' the data the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This operation name selects demand data, even though the argument list is the same
            ' as the dehire one.
            Dim results() As Object = Me.Invoke("DemandFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is taken from slot 1, before the message.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for DemandFiltered. intTotalRec and strMessage are sent only as
        ''' inputs here.
        ''' </summary>
        Public Function BeginDemandFiltered(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngPresentationTypeID As Long, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandFiltered", New Object() {strAccessCode, intStartRec, intEndRec, lngDisplayFilter, strSKUIDs, strLocationIDs, lngPresentationTypeID, lngDateRangeTypeID, strStartDate, strEndDate, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks a DemandFiltered reply. The three-slot layout means a BeginDehireFiltered result
        ''' would be read with the same positions but comes from a different operation.
        ''' </summary>
        Public Function EndDemandFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' RepairsFiltered puts the display filter first and places the paging bounds after the
        ''' dates. DehireFiltered starts with the bounds, so the two orders are not interchangeable.
        ''' Unlike the other filtered calls, it returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairsFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairsFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Seventeen values, with no SKU list, in the order the attribute's wrapped element
            ' expects.
            Dim results() As Object = Me.Invoke("RepairsFiltered", New Object() {strAccessCode, lngDisplayFilter, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' Total count from slot 1 and message from slot 2, as in the other paged filtered
            ' calls.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Keeps RepairsFiltered's order exactly, with the callback and asyncState appended after
        ''' the logging values.
        ''' </summary>
        Public Function BeginRepairsFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RepairsFiltered", New Object() {strAccessCode, lngDisplayFilter, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes BeginRepairsFiltered. The cast in slot 0 targets DataSet, matching the blocking
        ''' form.
        ''' </summary>
        Public Function EndRepairsFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' SupplyFiltered adds a display filter to the SupplyData inputs but takes no paging. The
        ''' reply therefore has no total count and only two slots.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Nine values, with the display filter placed before the SKU and location strings.
            Dim results() As Object = Me.Invoke("SupplyFiltered", New Object() {strAccessCode, lngDisplayFilter, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the single output, in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same nine values asynchronously. The reply message is only available from
        ''' EndSupplyFiltered.
        ''' </summary>
        Public Function BeginSupplyFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyFiltered", New Object() {strAccessCode, lngDisplayFilter, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the two-slot reply of SupplyFiltered and raises any fault recorded for the call.
        ''' </summary>
        Public Function EndSupplyFiltered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' DemandRTIList narrows to one location, ship date and SKU, and pages and sorts the rows.
        ''' filterDynamic is last, after the logging values, while TotalRecordCount and strMessage
        ''' sit before them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandRTIList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strShipDate As String, ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByRef TotalRecordCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' Fourteen values. The ship date goes as text, so its format is whatever the caller
            ' supplies.
            Dim results() As Object = Me.Invoke("DemandRTIList", New Object() {strAccessCode, lngLocationID, strShipDate, lngSKUID, intStartRec, intEndRec, sortcolumn, sortdir, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername, filterDynamic})
            ' Slot 1 is the total record count, because TotalRecordCount is the first ByRef
            ' parameter.
            TotalRecordCount = CType(results(1),Integer)
            ' Slot 2 holds the message returned by the service.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' TotalRecordCount and strMessage are sent by value as inputs. Their updated values come
        ''' from EndDemandRTIList.
        ''' </summary>
        Public Function BeginDemandRTIList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strShipDate As String, ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal TotalRecordCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandRTIList", New Object() {strAccessCode, lngLocationID, strShipDate, lngSKUID, intStartRec, intEndRec, sortcolumn, sortdir, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Restores both outputs through ByRef parameters, count first, mirroring the blocking
        ''' method.
        ''' </summary>
        Public Function EndDemandRTIList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' FreightLaneGridView passes filterDynamic before the sort values, unlike Supply and
        ''' DemandRTIList, where it comes last. Its status filter is an Integer, and the paged total
        ''' comes back through intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values, with intTotalRecCount and strMessage sent as inputs ahead of the
            ' logging values.
            Dim results() As Object = Me.Invoke("FreightLaneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total row count for the current filter is read from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count, in slot 2.
            strMessage = CType(results(2),String)
            ' The requested page of rows is returned as a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts FreightLaneGridView asynchronously, with intTotalRecCount and strMessage taken by
        ''' value.
        ''' </summary>
        Public Function BeginFreightLaneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name and argument order must match FreightLaneGridView exactly,
            ' because BeginInvoke resolves the layout by that name.
            Return Me.BeginInvoke("FreightLaneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

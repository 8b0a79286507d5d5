' Client-side wrappers that call remote SOAP operations over HTTP and hand back a DataSet,
' DataTable, Boolean or nothing, plus a status message. Each operation appears as a blocking call
' built on Invoke, a Begin call built on BeginInvoke that returns an IAsyncResult, or an End call
' that waits on EndInvoke and unpacks the reply. Arguments travel as an Object array whose order
' must match the operation's declared parameter order. The reply is another Object array holding
' the return value first and then each ByRef parameter in declaration order. An End call must
' receive the IAsyncResult from its matching Begin call on the same instance.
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
        ''' Starts RepairsFiltered without blocking the caller. intTotalRec and strMessage are sent
        ''' by value, as whatever the caller currently holds; the server's updated values reach the
        ''' caller only through EndRepairsFiltered. callback runs when the reply arrives, and
        ''' asyncState is handed back on the IAsyncResult so the callback can tell calls apart.
        ''' </summary>
        Public Function BeginRepairsFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strLocationIDs As String, ByVal strRepairTypeID As String, ByVal lngDateRangeTypeID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The seventeen arguments must stay in this order, because the request is built by
            ' position against the operation's declared parameters; swapping strStartDate and
            ' strEndDate, for example, would send each value under the other's element.
            Return Me.BeginInvoke("RepairsFiltered", New Object() {strAccessCode, lngDisplayFilter, strLocationIDs, strRepairTypeID, lngDateRangeTypeID, strStartDate, strEndDate, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the reply is in if it has not arrived yet, and it rethrows any
        ''' fault raised by the call; in that case neither ByRef argument is written.
        ''' </summary>
        Public Function EndRepairsFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' results holds the DataSet at index 0, then the out values in the order intTotalRec,
            ' strMessage; a reply of {ds, 250, msg} sets intTotalRec to 250.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the reply leaves this element empty, the conversion of Nothing to Integer yields
            ' 0 instead of throwing.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' An empty return element arrives as Nothing and is passed on as Nothing, not as an
            ' empty DataSet, so callers should test it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The attribute binds this method to the SupplyFiltered SOAP action as document/literal
        ''' with wrapped parameters, so the request body is one element named for the operation,
        ''' with a child per parameter. The Begin/End pair below reaches the same binding through
        ''' the operation name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is ByRef but is also sent as input, so the caller's current text goes to
            ' the server before being replaced by the reply's value.
            Dim results() As Object = Me.Invoke("SupplyFiltered", New Object() {strAccessCode, lngDisplayFilter, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef parameter the reply array is {DataSet, strMessage}, so the
            ' message sits at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses the same argument order as SupplyFiltered; strMessage is taken by value here and
        ''' its returned value is only available from EndSupplyFiltered.
        ''' </summary>
        Public Function BeginSupplyFiltered(ByVal strAccessCode As String, ByVal lngDisplayFilter As Long, ByVal strSKUIDs As String, ByVal strLocationIDs As String, ByVal lngStatusID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SupplyFiltered", New Object() {strAccessCode, lngDisplayFilter, strSKUIDs, strLocationIDs, lngStatusID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks exactly as SupplyFiltered does, mapping index 1 to strMessage and index 0 to the
        ''' DataSet.
        ''' </summary>
        Public Function EndSupplyFiltered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns one DataTable rather than a DataSet. intStartRec and intEndRec bound the
        ''' requested rows, and sortcolumn, sortdir and filterDynamic are passed as plain text, none
        ''' of them checked on this side. TotalRecordCount and strMessage are in/out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandRTIList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strShipDate As String, ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByRef TotalRecordCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' filterDynamic comes last here, while other operations place it mid-list; each array
            ' follows its own method's signature, so copying an argument list from another
            ' operation would misplace values.
            Dim results() As Object = Me.Invoke("DemandRTIList", New Object() {strAccessCode, lngLocationID, strShipDate, lngSKUID, intStartRec, intEndRec, sortcolumn, sortdir, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername, filterDynamic})
            ' Out values follow ByRef declaration order, not their slot in the argument array:
            ' TotalRecordCount, the ninth argument, is results(1), and strMessage, the tenth, is
            ' results(2).
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both in/out values are taken by value; the server's TotalRecordCount only comes back
        ''' through EndDemandRTIList.
        ''' </summary>
        Public Function BeginDemandRTIList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strShipDate As String, ByVal lngSKUID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal TotalRecordCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandRTIList", New Object() {strAccessCode, lngLocationID, strShipDate, lngSKUID, intStartRec, intEndRec, sortcolumn, sortdir, TotalRecordCount, strMessage, strModuleName, strPageName, strUsername, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same unpacking as DemandRTIList: index 1 to the count, index 2 to the message, index 0
        ''' to the table.
        ''' </summary>
        Public Function EndDemandRTIList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Requests a row range of freight lanes narrowed by intStatusFilterID and filterDynamic
        ''' and ordered by sortcolumn and sortdir, returning a DataTable together with a record
        ''' count and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The order here is status filter, text filter, then sort column and direction;
            ' DemandRTIList puts the sort pair before its count and filterDynamic at the end, so
            ' the two lists are not interchangeable.
            Dim results() As Object = Me.Invoke("FreightLaneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' A reply of {table, 42, msg} sets intTotalRecCount to 42 and strMessage to msg before
            ' the table is returned.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The caller's intTotalRecCount and strMessage are sent as input only; pass the
        ''' IAsyncResult to EndFreightLaneGridView to receive the server's values.
        ''' </summary>
        Public Function BeginFreightLaneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors FreightLaneGridView's unpacking, so the index-to-parameter mapping must change
        ''' in both places together if the reply shape changes.
        ''' </summary>
        Public Function EndFreightLaneGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up a single freight lane by intFreightLaneID and returns its DataTable; strMessage
        ''' is the only out value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneDetail(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("FreightLaneDetail", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument order as FreightLaneDetail; strMessage is by value and its reply value
        ''' comes from EndFreightLaneDetail.
        ''' </summary>
        Public Function BeginFreightLaneDetail(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneDetail", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply is {DataTable, strMessage}; an empty message element leaves strMessage as Nothing.
        ''' </summary>
        Public Function EndFreightLaneDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean and updates FreightLaneId in place, so after the call the caller's
        ''' variable holds whatever id the server sent back, not necessarily the one passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneSave(ByVal strAccessCode As String, ByRef FreightLaneId As Integer, ByVal OriginLocation As Integer, ByVal DestinationLocation As Integer, ByVal CreatedBy As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' OriginLocation and DestinationLocation are sent as Integers, and CreatedBy travels
            ' separately from strUserName, so both must be supplied.
            Dim results() As Object = Me.Invoke("FreightLaneSave", New Object() {strAccessCode, FreightLaneId, OriginLocation, DestinationLocation, CreatedBy, strMessage, strModuleName, strPageName, strUserName})
            ' If the reply's id element is empty, the conversion yields 0 and overwrites the
            ' caller's id with 0.
            FreightLaneId = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' An empty Boolean element converts to False, indistinguishable here from an explicit
            ' False result; strMessage is the only further detail.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' FreightLaneId is by value here; the id the server returns is available only from
        ''' EndFreightLaneSave.
        ''' </summary>
        Public Function BeginFreightLaneSave(ByVal strAccessCode As String, ByVal FreightLaneId As Integer, ByVal OriginLocation As Integer, ByVal DestinationLocation As Integer, ByVal CreatedBy As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneSave", New Object() {strAccessCode, FreightLaneId, OriginLocation, DestinationLocation, CreatedBy, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks as FreightLaneSave: results(1) to FreightLaneId, results(2) to strMessage,
        ''' results(0) as the Boolean.
        ''' </summary>
        Public Function EndFreightLaneSave(ByVal asyncResult As System.IAsyncResult, ByRef FreightLaneId As Integer, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            FreightLaneId = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends one freight lane id and returns the server's Boolean outcome plus strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneDelete(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The id goes as an Integer; FreightLaneTLList and FreightLaneLTLList declare theirs
            ' as Long, so each operation serializes the id with its own declared type.
            Dim results() As Object = Me.Invoke("FreightLaneDelete", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strMessage is sent by value; its reply value comes back through EndFreightLaneDelete.
        ''' </summary>
        Public Function BeginFreightLaneDelete(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneDelete", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As in FreightLaneDelete, an empty result element becomes False.
        ''' </summary>
        Public Function EndFreightLaneDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Pages through entries tied to one freight lane, with the same range, filter, sort and
        ''' count arguments as FreightLaneGridView but keyed by lngFreightLaneID instead of a status
        ''' filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneTLList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngFreightLaneID takes the second slot, ahead of the row range; the rest of the
            ' order matches FreightLaneGridView after its status filter.
            Dim results() As Object = Me.Invoke("FreightLaneTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message go out by value; EndFreightLaneTLList returns the server's values.
        ''' </summary>
        Public Function BeginFreightLaneTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 1 maps to intTotalRecCount and index 2 to strMessage, as in the blocking form.
        ''' </summary>
        Public Function EndFreightLaneTLList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same signature and reply shape as FreightLaneTLList; only the operation name
        ''' string and the attribute's action differ, so a mistyped name would silently call the
        ''' other list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneLTLList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneLTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The name passed to Invoke selects the operation's binding, so it must match this
            ' method's own name.
            Dim results() As Object = Me.Invoke("FreightLaneLTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the argument order of BeginFreightLaneTLList; the operation name is what sends
        ''' the request to the other list.
        ''' </summary>
        Public Function BeginFreightLaneLTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneLTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacking is the same as EndFreightLaneTLList.
        ''' </summary>
        Public Function EndFreightLaneLTLList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns no value; the reply carries only strMessage. strType and the two id/position
        ''' pairs, itemId with itemPos and currItemId with currItemPos, are passed through unchanged
        ''' for the server to act on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneTLOrLTLChangeOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FreightLaneTLOrLTLChangeOrder(ByVal strAccessCode As String, ByVal strType As String, ByVal itemId As Integer, ByVal itemPos As Integer, ByVal currItemId As Integer, ByVal currItemPos As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Ten arguments, with strMessage in the seventh slot, ahead of the module, page and
            ' user names.
            Dim results() As Object = Me.Invoke("FreightLaneTLOrLTLChangeOrder", New Object() {strAccessCode, strType, itemId, itemPos, currItemId, currItemPos, strMessage, strModuleName, strPageName, strUserName})
            ' Because there is no return value, strMessage sits at index 0; reading index 1 as the
            ' Function wrappers do would run past the end of this one-element array and throw
            ' IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Only the completion through EndFreightLaneTLOrLTLChangeOrder yields the server's
        ''' message; the IAsyncResult carries no data of its own.
        ''' </summary>
        Public Function BeginFreightLaneTLOrLTLChangeOrder(ByVal strAccessCode As String, ByVal strType As String, ByVal itemId As Integer, ByVal itemPos As Integer, ByVal currItemId As Integer, ByVal currItemPos As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FreightLaneTLOrLTLChangeOrder", New Object() {strAccessCode, strType, itemId, itemPos, currItemId, currItemPos, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke still has to be called even though there is no return value, both to learn the
        ''' message and to surface any fault from the call.
        ''' </summary>
        Public Sub EndFreightLaneTLOrLTLChangeOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index 0 mapping as the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no filter or paging arguments, only the access code, the identity strings and
        ''' strMessage, and returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("POStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent by value; its returned text comes from EndPOStatusList.
        ''' </summary>
        Public Function BeginPOStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("POStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply is {DataTable, strMessage}.
        ''' </summary>
        Public Function EndPOStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up one purchase order by a Long id and returns a DataSet rather than a single
        ''' table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderDetail(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Argument order is access code, order id, message, then module, page and user names,
            ' the same layout as the other single-id lookups here.
            Dim results() As Object = Me.Invoke("PurchaseOrderDetail", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strMessage is by value; the server's text comes back through EndPurchaseOrderDetail.
        ''' </summary>
        Public Function BeginPurchaseOrderDetail(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderDetail", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply is {DataSet, strMessage}; an empty first element yields Nothing.
        ''' </summary>
        Public Function EndPurchaseOrderDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the purchase order id as Integer, while PurchaseOrderDetail takes Long; a Long id
        ''' above 2,147,483,647 passed here is narrowed under Option Strict Off and throws
        ''' OverflowException before any request is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderItemList(ByVal strAccessCode As String, ByVal intPurchaseOrderID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument layout as PurchaseOrderDetail except for the id's declared type.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemList", New Object() {strAccessCode, intPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent by value; EndPurchaseOrderItemList returns the server's message.
        ''' </summary>
        Public Function BeginPurchaseOrderItemList(ByVal strAccessCode As String, ByVal intPurchaseOrderID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderItemList", New Object() {strAccessCode, intPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Maps index 1 to strMessage and returns index 0 as the DataTable, as the blocking form
        ''' does.
        ''' </summary>
        Public Function EndPurchaseOrderItemList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Wraps remote SOAP operations so callers can run them through the inherited
' SoapHttpClientProtocol, either synchronously or as Begin/End pairs, and unpacks each reply into
' a DataTable and ByRef outputs. Each synchronous method passes its own name and an argument array
' to Invoke. Invoke finds that method's SOAP attribute by name, serializes the arguments, posts
' them, and returns an object array. Slot 0 of that array holds the return value, followed by the
' ByRef values in declaration order. Each Begin method sends the same name and array through
' BeginInvoke, and its End method hands the IAsyncResult to EndInvoke and unpacks the same slots.
' Every operation also carries an access code plus module, page and user names, and hands back a
' message string.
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
        ''' Starts ShipmentIndividualRTILabels without blocking. It carries no SOAP attribute
        ''' because BeginInvoke takes its binding from the method registered under the name string,
        ''' so that string must match exactly. The ByRef count and message of the synchronous form
        ''' become ByVal here. Their current values are still sent, but the server's values only
        ''' arrive through the End method.
        ''' </summary>
        Public Function BeginShipmentIndividualRTILabels(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array elements are matched to parameters by position, not by name. Swapping two
            ' values of the same type, such as intStartRec and intEndRec, would still compile and
            ' would silently send the wrong values.
            Return Me.BeginInvoke("ShipmentIndividualRTILabels", New Object() {strAccessCode, intMasterLabelUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginShipmentIndividualRTILabels on this same
        ''' proxy instance. EndInvoke blocks until the reply is complete and rethrows any SOAP fault
        ''' or transport error from the call.
        ''' </summary>
        Public Function EndShipmentIndividualRTILabels(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array holds only outputs: slot 0 is the returned DataTable, slot 1 the
            ' total record count and slot 2 the message, in the order the values are returned
            ' rather than their positions in the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If this slot holds Nothing, CType to Integer gives 0 in Visual Basic, so a missing
            ' count reads as zero instead of throwing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType of Nothing to DataTable yields Nothing, so callers should check the result
            ' before reading Rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document-literal with wrapped parameters means the request is one element named after
        ''' the operation, with one child per parameter named after that parameter. Renaming a
        ''' parameter here changes the XML the server receives, even though every caller still
        ''' compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementShipmentsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementShipmentsGridView(ByVal strAccessCode As String, ByVal lngTrailerMovementID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ByRef parameters in this binding are in-out, so the caller's current
            ' intTotalRecCount and strMessage are sent in the request as well as read back from
            ' the reply.
            Dim results() As Object = Me.Invoke("TrailerMovementShipmentsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Overwrites the caller's variable with the server's count. The indices are 1 and 2
            ' because slot 0 is taken by the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns at once with an IAsyncResult. lngTrailerMovementID is a Long, so it is
        ''' serialized as a 64-bit integer element.
        ''' </summary>
        Public Function BeginTrailerMovementShipmentsGridView(ByVal strAccessCode As String, ByVal lngTrailerMovementID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementShipmentsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is decoded according to the operation named in the Begin call. The slot casts
        ''' below assume the TrailerMovementShipmentsGridView layout, so this method should only
        ''' receive that Begin method's IAsyncResult.
        ''' </summary>
        Public Function EndTrailerMovementShipmentsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes exactly the same arguments as TrailerMovementShipmentsGridView and differs only in
        ''' operation name and SOAP action. Which rows come back is therefore decided by the server
        ''' alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementTransactionsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementTransactionsGridView(ByVal strAccessCode As String, ByVal lngTrailerMovementID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name passed to Invoke must match both this method's name and the
            ' action in the attribute above. A mismatch would make Invoke look up the wrong
            ' metadata or fail to find any.
            Dim results() As Object = Me.Invoke("TrailerMovementTransactionsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' asyncState is not sent to the server. It is returned untouched in
        ''' IAsyncResult.AsyncState, so the callback can tell concurrent calls apart.
        ''' </summary>
        Public Function BeginTrailerMovementTransactionsGridView(ByVal strAccessCode As String, ByVal lngTrailerMovementID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementTransactionsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Because EndInvoke waits for completion, calling this before the callback fires blocks
        ''' the calling thread until the reply arrives.
        ''' </summary>
        Public Function EndTrailerMovementTransactionsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The SOAP action header is built from the namespace plus the operation name, and the
        ''' server dispatches on it. Copying this attribute to a new operation without changing the
        ''' name would send requests to TestMastersGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestMastersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestMastersGridView(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngTestID goes in the second slot, where the other grid operations put their own
            ' record identifier. The remaining paging, filter and sort values follow in the same
            ' order as in the trailer movement calls.
            Dim results() As Object = Me.Invoke("TestMastersGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors TestMastersGridView argument for argument. Its array must stay in step with the
        ''' synchronous signature whenever that signature changes.
        ''' </summary>
        Public Function BeginTestMastersGridView(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestMastersGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply the same way as the synchronous form, so both paths leave identical
        ''' values in intTotalRecCount and strMessage.
        ''' </summary>
        Public Function EndTestMastersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares its argument list with TestMastersGridView, including lngTestID. Only the
        ''' operation name selects the history data set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestHistoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestHistoryGridView(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' filterDynamic, sortcolumn and sortdir are passed through as plain strings with no
            ' checks on this side. Whatever text the caller supplies reaches the server unchanged.
            Dim results() As Object = Me.Invoke("TestHistoryGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByVal intTotalRecCount and strMessage here exist only so the request matches the
        ''' in-out parameters of the synchronous method. The values sent are usually just
        ''' placeholders.
        ''' </summary>
        Public Function BeginTestHistoryGridView(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestHistoryGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the count before the message and returns the table last, the same order as every
        ''' other End method in this class.
        ''' </summary>
        Public Function EndTestHistoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intJobID is an Integer, unlike the Long identifiers of the neighbouring operations, so
        ''' it is serialized as a 32-bit int and cannot carry values beyond Int32.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IntegrationJobLogs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IntegrationJobLogs(ByVal strAccessCode As String, ByVal intJobID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Apart from the identifier type, the request layout matches the other grid
            ' operations: access code, id, start and end record, filter, sort column, sort
            ' direction, count, message, and the three caller names.
            Dim results() As Object = Me.Invoke("IntegrationJobLogs", New Object() {strAccessCode, intJobID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Passing intJobID as Integer keeps the boxed array element typed as Int32, which the
        ''' serializer expects for this operation.
        ''' </summary>
        Public Function BeginIntegrationJobLogs(ByVal strAccessCode As String, ByVal intJobID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IntegrationJobLogs", New Object() {strAccessCode, intJobID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same three-slot layout as the other paging operations.
        ''' </summary>
        Public Function EndIntegrationJobLogs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no record identifier. It filters by status ID, duration ID, a start and end date
        ''' sent as strings, and lngPreferredLocationID. The date strings are not parsed or
        ''' validated here, so their format is whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array has 16 items, with intTotalRecCount at position 12 and strMessage
            ' at 13. The reply still puts them in slots 1 and 2, because it holds only the return
            ' value followed by the two ByRef outputs.
            Dim results() As Object = Me.Invoke("OrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has 18 parameters: the 16 request values followed by callback and asyncState, which
        ''' BeginInvoke uses itself and never sends.
        ''' </summary>
        Public Function BeginOrderGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Even though OrderGridView has more inputs, its reply is unpacked exactly like the
        ''' simpler grid operations: table, count, message.
        ''' </summary>
        Public Function EndOrderGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes its range as Date values rather than strings, so the serializer writes them as
        ''' dateTime elements. Because Date is a value type, passing Nothing sends its default value
        ''' instead of leaving the element out. There is no paging or count here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMap", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMap(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intFirstTIme As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request holds nine items, and strMessage in position 6 is the only in-out value.
            Dim results() As Object = Me.Invoke("TrailerMap", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intFirstTIme, strMessage, strModuleName, strPageName, strUserName})
            ' With only one ByRef output, the message sits in slot 1 and no count is returned.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intFirstTIme keeps its spelling because it becomes the element name in the wrapped
        ''' request. Changing its case would change the XML the server receives.
        ''' </summary>
        Public Function BeginTrailerMap(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intFirstTIme As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMap", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intFirstTIme, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only strMessage by reference, matching the single output of the synchronous form.
        ''' </summary>
        Public Function EndTrailerMap(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up one contract by lngContractID with no paging, filter or sort arguments. It
        ''' returns a table plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLastModifiedDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLastModifiedDetails(ByVal strAccessCode As String, ByVal lngContractID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six request items: access code, contract id, the in-out message and the three caller
            ' names.
            Dim results() As Object = Me.Invoke("ContractLastModifiedDetails", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message passed here only fills the request slot for the in-out parameter. The
        ''' server's reply message is read by EndContractLastModifiedDetails.
        ''' </summary>
        Public Function BeginContractLastModifiedDetails(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLastModifiedDetails", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the synchronous call: table in slot 0, message in slot 1.
        ''' </summary>
        Public Function EndContractLastModifiedDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub because the operation returns no value, yet strMessage is still
        ''' exchanged in both directions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteShipmentRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteShipmentRTI(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal RTIID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' ShipmentID, SKUID and RTIID are all Integer and are sent in that order after the
            ' access code.
            Dim results() As Object = Me.Invoke("DeleteShipmentRTI", New Object() {strAccessCode, ShipmentID, SKUID, RTIID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, slot 0 holds the message. Using index 1 here, as the table
            ' methods do, would throw IndexOutOfRangeException on a one-slot reply.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Even for a Sub operation, the Begin method returns an IAsyncResult so the call can be
        ''' completed through EndDeleteShipmentRTI.
        ''' </summary>
        Public Function BeginDeleteShipmentRTI(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal RTIID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteShipmentRTI", New Object() {strAccessCode, ShipmentID, SKUID, RTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only writes strMessage. Errors from the call surface as exceptions thrown by EndInvoke,
        ''' not through the message.
        ''' </summary>
        Public Sub EndDeleteShipmentRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Identifies the label by ShipmentID and MLID. In the wrapped request those names become
        ''' element names exactly as spelled, including their capitals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteShipmentMasterLabel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteShipmentMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal MLID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The request holds seven items. Only strMessage comes back, so the reply has a single
            ' slot.
            Dim results() As Object = Me.Invoke("DeleteShipmentMasterLabel", New Object() {strAccessCode, ShipmentID, MLID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same seven values as the synchronous method. Any change in their order must be
        ''' made in both places.
        ''' </summary>
        Public Function BeginDeleteShipmentMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal MLID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteShipmentMasterLabel", New Object() {strAccessCode, ShipmentID, MLID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, the same as the other Sub-style End methods.
        ''' </summary>
        Public Sub EndDeleteShipmentMasterLabel(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends ShipmentID and SKUID but no RTIID, unlike DeleteShipmentRTI. How much is removed
        ''' is decided entirely by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteShipmentRTIAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteShipmentRTIAll(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Apart from the missing RTIID, the argument order matches DeleteShipmentRTI, and the
            ' message is still the in-out value.
            Dim results() As Object = Me.Invoke("DeleteShipmentRTIAll", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has no return value to deliver, but still has to be completed with
        ''' EndDeleteShipmentRTIAll to observe errors and collect the message.
        ''' </summary>
        Public Function BeginDeleteShipmentRTIAll(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteShipmentRTIAll", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single slot read here assumes the operation returns nothing except the message.
        ''' </summary>
        Public Sub EndDeleteShipmentRTIAll(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Keyed by the string strHumanReadable rather than a numeric id, and returns a table
        ''' together with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CoverSheet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CoverSheet(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six request items in order: access code, the readable key, in-out message and the
            ' three caller names.
            Dim results() As Object = Me.Invoke("CoverSheet", New Object() {strAccessCode, strHumanReadable, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six values as the synchronous call, followed by callback and asyncState.
        ''' </summary>
        Public Function BeginCoverSheet(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CoverSheet", New Object() {strAccessCode, strHumanReadable, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginCoverSheet call and returns Nothing if the reply carries no table.
        ''' </summary>
        Public Function EndCoverSheet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is in slot 1 because slot 0 holds the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

' Client-side calls to a SOAP web service that lists, reads, saves and deletes trailer movements
' and leases, each returning its data with a server message. Each operation may have a blocking
' form that uses Invoke and a Begin/End pair that uses BeginInvoke and EndInvoke. Every call packs
' its arguments into an object array in the service's parameter order and sends it as a
' document-literal, wrapped SOAP message. The reply is an object array holding the return value
' first (for functions), followed by the ByRef parameters in declaration order. The Begin methods
' send those ByRef inputs by value, and the matching End method, given the IAsyncResult from
' Begin, copies the returned outputs into the caller's variables. All calls use the URL,
' credentials and timeout held by the inherited SoapHttpClientProtocol instance.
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
        
        '''<remarks/>
        Public Function BeginTrailerConfirmationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke resolves the operation by this name string, so the string must match the
            ' SOAP method name exactly, and the array must follow that method's parameter order.
            ' intTotalRecCount and strMessage go out only as input values here. Their returned
            ' values are read through EndTrailerConfirmationGridView. The callback runs when the
            ' reply arrives, and asyncState comes back on the IAsyncResult.
            Return Me.BeginInvoke("TrailerConfirmationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerConfirmationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the call started by BeginTrailerConfirmationGridView
            ' finishes. It rethrows any SOAP fault or transport error, and in that case the ByRef
            ' outputs below keep the caller's values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the returned table, so the ByRef outputs start at index 1 in
            ' signature order: the record count, then the message. With Option Strict Off, CType
            ' turns a Nothing element into 0 for the count and Nothing for the string.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' If the service sent no table, this returns Nothing, so callers should check the
            ' result before binding it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The current value of strMessage is sent along with the inputs, because a ByRef
            ' parameter travels in both the request and the reply of a wrapped SOAP call.
            Dim results() As Object = Me.Invoke("TrailerMovementDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef parameter, the reply has just two elements: the table at index 0
            ' and the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerMovementDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed by value here, so the caller's variable is not updated until
            ' EndTrailerMovementDetail copies the reply into it.
            Return Me.BeginInvoke("TrailerMovementDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerMovementDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pass the IAsyncResult returned by BeginTrailerMovementDetail. A fault raised by the
            ' service surfaces here as an exception rather than in strMessage.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A missing table in the reply is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementSave(ByVal strAccessCode As String, ByRef intTrailerID As Integer, ByVal strArrivalDate As String, ByVal lngFromLocationID As Long, ByVal lngToLocationID As Long, ByVal strStatus As String, ByVal lngCarrierID As Long, ByVal strTrailer As String, ByVal strNewTrailer As String, ByVal lngSizeID As Long, ByVal strDriver As String, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal lngLocationID As Long, ByVal lngDropLocationID As Long, ByVal bolRush As Boolean, ByVal bolEmptyRequest As Boolean, ByVal strNotes As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' intTrailerID is sent with its current value, and the service sends back an ID that
            ' replaces it. Example: a reply of {True, 42, "Saved"} sets intTrailerID to 42 and
            ' strMessage to "Saved", and the function returns True.
            Dim results() As Object = Me.Invoke("TrailerMovementSave", New Object() {strAccessCode, intTrailerID, strArrivalDate, lngFromLocationID, lngToLocationID, strStatus, lngCarrierID, strTrailer, strNewTrailer, lngSizeID, strDriver, intDockDoorID, strLotNumber, lngShipMethodID, lngFreightTermID, lngLocationID, lngDropLocationID, bolRush, bolEmptyRequest, strNotes, strUserName, strMessage, strModuleName, strPageName})
            ' The ID is the first ByRef parameter in the signature, so it sits at index 1, ahead
            ' of the message at index 2.
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The Boolean result is cast last. If the element is Nothing, CType yields False, so a
            ' missing result reads as a failed save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerMovementSave(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strArrivalDate As String, ByVal lngFromLocationID As Long, ByVal lngToLocationID As Long, ByVal strStatus As String, ByVal lngCarrierID As Long, ByVal strTrailer As String, ByVal strNewTrailer As String, ByVal lngSizeID As Long, ByVal strDriver As String, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal lngLocationID As Long, ByVal lngDropLocationID As Long, ByVal bolRush As Boolean, ByVal bolEmptyRequest As Boolean, ByVal strNotes As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ID and message go out as inputs only. The saved ID and the server's message
            ' become available through EndTrailerMovementSave.
            Return Me.BeginInvoke("TrailerMovementSave", New Object() {strAccessCode, intTrailerID, strArrivalDate, lngFromLocationID, lngToLocationID, strStatus, lngCarrierID, strTrailer, strNewTrailer, lngSizeID, strDriver, intDockDoorID, strLotNumber, lngShipMethodID, lngFreightTermID, lngLocationID, lngDropLocationID, bolRush, bolEmptyRequest, strNotes, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerMovementSave(ByVal asyncResult As System.IAsyncResult, ByRef intTrailerID As Integer, ByRef strMessage As String) As Boolean
            ' A fault or lost connection raised here leaves intTrailerID and strMessage unchanged,
            ' so callers should not read them after an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Indices follow the same layout as the blocking TrailerMovementSave: result at 0,
            ' trailer ID at 1, message at 2.
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementDelete(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The method has no return value, so results holds only the ByRef outputs. The message
            ' therefore sits at index 0, not at 1 as in the functions of this class.
            Dim results() As Object = Me.Invoke("TrailerMovementDelete", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName})
            ' Only the message carries the outcome of the delete back to the caller. Nothing else
            ' is returned.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerMovementDelete(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent as an input value. The server's reply message is read through
            ' EndTrailerMovementDelete.
            Return Me.BeginInvoke("TrailerMovementDelete", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerMovementDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any error from the delete call, so the message below is assigned
            ' only when the call completed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, there is no return value, so the message is the first and
            ' only reply element.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerRTIList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            ' strMessage is the last argument in the array but the first ByRef one, so it comes
            ' back at index 1. A reply element's position follows ByRef order, not its place in
            ' the argument list.
            Dim results() As Object = Me.Invoke("TrailerRTIList", New Object() {strAccessCode, intTrailerID, strModuleName, strPageName, strUsername, strMessage})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerRTIList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order here puts strMessage after the user name, unlike most operations
            ' in this class. The array must keep this order, or values would bind to the wrong
            ' SOAP elements.
            Return Me.BeginInvoke("TrailerRTIList", New Object() {strAccessCode, intTrailerID, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerRTIList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pass the IAsyncResult from BeginTrailerRTIList. Errors from the call are rethrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseFilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseFilterList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The lookup list needs only the access code, module and user name besides the
            ' message. strMessage is second in the array to match the service's parameter order.
            Dim results() As Object = Me.Invoke("LeaseFilterList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseFilterList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller's current message is sent by value. The reply message is read through
            ' EndLeaseFilterList.
            Return Me.BeginInvoke("LeaseFilterList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseFilterList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Errors from the call raised by BeginLeaseFilterList are rethrown here before any
            ' output is set.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_LeaseNumber As String, ByVal filter_FromLeaseDate As String, ByVal filter_ToLeaseDate As String, ByVal filter_Company As String, ByVal filter_Warehouse As String, ByVal filter_ContactName As String, ByVal filter_LeaseType As String, ByVal filter_Status As String, ByVal intLocationID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strUserName As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataTable
            ' Paging is expressed by intStartRec and intEndRec, and every filter, including the
            ' date range, is sent as a string. The two counts and the message are also sent with
            ' their current values, because they are ByRef.
            Dim results() As Object = Me.Invoke("LeaseGridView", New Object() {strAccessCode, intStartRec, intEndRec, filter_LeaseNumber, filter_FromLeaseDate, filter_ToLeaseDate, filter_Company, filter_Warehouse, filter_ContactName, filter_LeaseType, filter_Status, intLocationID, sortcolumn, sortdir, strUserName, intTotalRecCount, intTotalPageCount, strMessage, strModuleName})
            ' The three ByRef outputs come back at indices 1 to 3 in signature order. Example: a
            ' reply of {table, 250, 25, ""} sets the record count to 250 and the page count to 25.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            ' The message follows the two counts at index 3. Reordering the ByRef parameters in
            ' the signature would shift these indices.
            strMessage = CType(results(3),String)
            ' If the reply carries no table, this returns Nothing even when the counts above were
            ' set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_LeaseNumber As String, ByVal filter_FromLeaseDate As String, ByVal filter_ToLeaseDate As String, ByVal filter_Company As String, ByVal filter_Warehouse As String, ByVal filter_ContactName As String, ByVal filter_LeaseType As String, ByVal filter_Status As String, ByVal intLocationID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strUserName As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The counts and message are sent by value here. The updated totals come back only
            ' through EndLeaseGridView.
            Return Me.BeginInvoke("LeaseGridView", New Object() {strAccessCode, intStartRec, intEndRec, filter_LeaseNumber, filter_FromLeaseDate, filter_ToLeaseDate, filter_Company, filter_Warehouse, filter_ContactName, filter_LeaseType, filter_Status, intLocationID, sortcolumn, sortdir, strUserName, intTotalRecCount, intTotalPageCount, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows faults from the grid query, so the counts keep the caller's
            ' values when an exception is thrown.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking LeaseGridView: table at 0, record count at 1, page count
            ' at 2, message at 3.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same reply layout as the other list calls: table at index 0, message at index 1.
            Dim results() As Object = Me.Invoke("LeaseTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent by value. The server's reply is read through EndLeaseTypeList.
            Return Me.BeginInvoke("LeaseTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Errors from the asynchronous call are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request shape matches LeaseTypeList and LeaseFilterList. Only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("LeaseStatusList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string selects the service method, so a typo would fail at call
            ' time rather than at compile time.
            Return Me.BeginInvoke("LeaseStatusList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Reply indices match the blocking LeaseStatusList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseDetail(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' This operation returns a DataSet, which can carry several tables. The cast at index
            ' 0 must stay DataSet, because casting that element to DataTable throws
            ' InvalidCastException.
            Dim results() As Object = Me.Invoke("LeaseDetail", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' If the reply carries no DataSet, this returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseDetail(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The lease ID is sent as a Long, matching the type used in the blocking LeaseDetail.
            Return Me.BeginInvoke("LeaseDetail", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Pass the IAsyncResult from BeginLeaseDetail. Faults are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' As in the blocking form, the result is cast to DataSet, not DataTable.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseSKUsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The lease ID here is an Integer, while LeaseDetail takes a Long. Each array element
            ' must keep the type its own operation declares.
            Dim results() As Object = Me.Invoke("LeaseSKUsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseSKUsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent by value. The reply message is read through EndLeaseSKUsList.
            Return Me.BeginInvoke("LeaseSKUsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Errors from the asynchronous SKU query are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseSave(ByVal strAccessCode As String, ByRef lngLeaseID As Long, ByVal strFromLeaseDate As String, ByVal strToLeaseDate As String, ByVal intCompanyID As Integer, ByVal intWarehouseID As Integer, ByVal intStatusID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal intLeaseTypeID As Integer, ByVal strClauses As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' lngLeaseID is sent with its current value, and the service returns the lease ID that
            ' replaces it. All lease fields, including the dates, travel as the separate typed
            ' values listed.
            Dim results() As Object = Me.Invoke("LeaseSave", New Object() {strAccessCode, lngLeaseID, strFromLeaseDate, strToLeaseDate, intCompanyID, intWarehouseID, intStatusID, strContactName, strContactPhone, strContactEmail, intLeaseTypeID, strClauses, strUsername, strMessage, strModuleName})
            ' The Sub has no return value, so the lease ID is at index 0 and the message at index
            ' 1. Example: a reply of {1057, ""} sets lngLeaseID to 1057.
            lngLeaseID = CType(results(0),Long)
            ' Because the Sub returns nothing, callers learn the outcome only through the returned
            ' lease ID and strMessage.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLeaseSave(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByVal strFromLeaseDate As String, ByVal strToLeaseDate As String, ByVal intCompanyID As Integer, ByVal intWarehouseID As Integer, ByVal intStatusID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal intLeaseTypeID As Integer, ByVal strClauses As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngLeaseID and strMessage go out as input values only. The saved ID comes back
            ' through EndLeaseSave.
            Return Me.BeginInvoke("LeaseSave", New Object() {strAccessCode, lngLeaseID, strFromLeaseDate, strToLeaseDate, intCompanyID, intWarehouseID, intStatusID, strContactName, strContactPhone, strContactEmail, intLeaseTypeID, strClauses, strUsername, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLeaseSave(ByVal asyncResult As System.IAsyncResult, ByRef lngLeaseID As Long, ByRef strMessage As String)
            ' If EndInvoke throws, lngLeaseID keeps the caller's value, so it cannot be taken as
            ' the saved lease's ID.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking LeaseSave: lease ID at 0, message at 1.
            lngLeaseID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseFileSave(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' The XmlElement attribute makes FileData travel as base64 text inside the SOAP body,
            ' which grows the payload by about a third. Example: a 3,000-byte file becomes 4,000
            ' base64 characters.
            Dim results() As Object = Me.Invoke("LeaseFileSave", New Object() {strAccessCode, intLeaseID, strFileName, FileData, strUserName, strMessage, strModuleName})
            ' The message is the only ByRef output, so it sits at index 1 after the Boolean
            ' result.
            strMessage = CType(results(1),String)
            ' A Nothing result element converts to False under CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginLeaseFileSave(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This method carries no serialization attributes of its own. BeginInvoke serializes
            ' the call using the metadata of the operation named in the string, so FileData is
            ' sent the same way as in LeaseFileSave.
            Return Me.BeginInvoke("LeaseFileSave", New Object() {strAccessCode, intLeaseID, strFileName, FileData, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLeaseFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Upload faults, such as a rejected or oversized request, are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLeaseFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLeaseFile(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The file is fetched by a Long file ID and comes back as a table, not a byte array.
            ' Callers must read the file content from the table's columns.
            Dim results() As Object = Me.Invoke("GetLeaseFile", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetLeaseFile(ByVal strAccessCode As String, ByVal lngLeaseFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent by value. The returned table and message are read by passing
            ' this IAsyncResult to EndInvoke.
            Return Me.BeginInvoke("GetLeaseFile", New Object() {strAccessCode, lngLeaseFileID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

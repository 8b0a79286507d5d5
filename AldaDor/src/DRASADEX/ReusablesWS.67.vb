' Client proxy that sends trailer-movement and lease operations to a SOAP web service as
' document-literal, wrapped requests over HTTP, using the inherited SoapHttpClientProtocol
' machinery. Each operation has a blocking method that calls Invoke, and most also have a
' Begin/End pair that starts the same request with BeginInvoke and collects the reply with
' EndInvoke. Only the blocking method carries the SOAP attribute, and the Begin and End methods
' reach that metadata by passing the method's name as a string, so the names must stay in step.
' Each reply is an object array: slot 0 holds the return value when there is one, and the later
' slots hold the ByRef parameters in declaration order, which each method copies back into its
' arguments. The endpoint address, credentials and timeout come from the inherited base-class
' state that every call on an instance shares.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Fetches one window of trailer-movement rows bounded by intStartRec and intEndRec,
        ''' passing the filter, sort and location arguments through unchanged for the service to
        ''' apply. The attribute sets the SOAP action header and the namespace of the request and
        ''' response wrapper elements, and the service matches on these, so both must equal what the
        ''' service publishes. intTotalRecCount and strMessage are ByRef: their current values go
        ''' out in the request and are replaced by the service's values when the call returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDriverName As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array must follow this method's parameter order exactly, because Invoke matches
            ' the values by position against the parameters it reads from the method named in the
            ' string. Swapping two entries of the same type, such as strStartDate and strEndDate,
            ' would send the wrong values without raising any error.
            Dim results() As Object = Me.Invoke("TrailerMovementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, strDriverName, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The ByRef values follow the return value in the order the parameters are declared.
            ' intTotalRecCount comes before strMessage in the signature, so it takes slot 1 and
            ' the message takes slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' For a Function, slot 0 holds the operation's result; the cast throws
            ' InvalidCastException if the reply holds a different type.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking the caller. intTotalRecCount and strMessage are
        ''' ByVal here because their values only travel out with the request; the service's replies
        ''' are read through EndTrailerMovementGridView. callback runs when the reply arrives, and
        ''' asyncState is handed back on the IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerMovementGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDriverName As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke finds the SOAP metadata through the attributed blocking method with this
            ' name, so renaming or removing TrailerMovementGridView also breaks this call. The
            ' array order must match that method's parameters, not this one's.
            Return Me.BeginInvoke("TrailerMovementGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, strDriverName, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by BeginTrailerMovementGridView. EndInvoke waits until
        ''' the reply has arrived and rethrows any SOAP or transport error raised during the call.
        ''' </summary>
        Public Function EndTrailerMovementGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slots are unpacked exactly as in the blocking version, because the response
            ' layout does not depend on how the call was started.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same paging contract as TrailerMovementGridView but has no driver-name
        ''' argument, so every later entry in the request array sits one place earlier. The reply
        ''' layout is the same: the record count is in slot 1 and the message in slot 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerConfirmationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerConfirmationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' filterDynamic follows strEndDate directly here. Copying this array from the movement
            ' grid call would shift every value after the dates by one place.
            Dim results() As Object = Me.Invoke("TrailerConfirmationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The current intTotalRecCount and strMessage values go out with the request. The
        ''' service's values for them are available only through the ByRef arguments of
        ''' EndTrailerConfirmationGridView.
        ''' </summary>
        Public Function BeginTrailerConfirmationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerConfirmationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginTrailerConfirmationGridView, because EndInvoke
        ''' pairs the reply with the request that this handle started.
        ''' </summary>
        Public Function EndTrailerConfirmationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the rows for one trailer identified by lngTrailerID, which is a Long here, while
        ''' TrailerRTIList takes an Integer trailer id. strMessage is the only ByRef parameter, so
        ''' it comes back in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits between the id and strModuleName in both the signature and this
            ' array, and the two must keep the same order.
            Dim results() As Object = Me.Invoke("TrailerMovementDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is passed by value, so any message the service returns is read only through
        ''' EndTrailerMovementDetail.
        ''' </summary>
        Public Function BeginTrailerMovementDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With only one ByRef parameter, the reply has two slots: the table in slot 0 and the
        ''' message in slot 1.
        ''' </summary>
        Public Function EndTrailerMovementDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends every field of a trailer movement and returns the service's Boolean result.
        ''' intTrailerID is ByRef: the value passed in goes to the service and is then overwritten
        ''' with whatever id the service returns. strUserName sits before strMessage here, unlike
        ''' the grid calls, where it comes last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementSave(ByVal strAccessCode As String, ByRef intTrailerID As Integer, ByVal strArrivalDate As String, ByVal lngFromLocationID As Long, ByVal lngToLocationID As Long, ByVal strStatus As String, ByVal lngCarrierID As Long, ByVal strTrailer As String, ByVal strNewTrailer As String, ByVal lngSizeID As Long, ByVal strDriver As String, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal lngLocationID As Long, ByVal lngDropLocationID As Long, ByVal bolRush As Boolean, ByVal bolEmptyRequest As Boolean, ByVal strNotes As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The array has the same 24 entries in the same order as the signature. The Long,
            ' Integer and Boolean values are boxed, and each is serialized according to the type
            ' declared on the matching parameter.
            Dim results() As Object = Me.Invoke("TrailerMovementSave", New Object() {strAccessCode, intTrailerID, strArrivalDate, lngFromLocationID, lngToLocationID, strStatus, lngCarrierID, strTrailer, strNewTrailer, lngSizeID, strDriver, intDockDoorID, strLotNumber, lngShipMethodID, lngFreightTermID, lngLocationID, lngDropLocationID, bolRush, bolEmptyRequest, strNotes, strUserName, strMessage, strModuleName, strPageName})
            ' intTrailerID is declared before strMessage, so it takes slot 1 and the message takes
            ' slot 2. Reordering the ByRef parameters in the signature would change this mapping
            ' and break both casts.
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The Boolean result is the operation's own return value, separate from the message
            ' text in strMessage.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the same field values, in the same order, as TrailerMovementSave. The id and
        ''' message that the service returns can be read only through EndTrailerMovementSave.
        ''' </summary>
        Public Function BeginTrailerMovementSave(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strArrivalDate As String, ByVal lngFromLocationID As Long, ByVal lngToLocationID As Long, ByVal strStatus As String, ByVal lngCarrierID As Long, ByVal strTrailer As String, ByVal strNewTrailer As String, ByVal lngSizeID As Long, ByVal strDriver As String, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngShipMethodID As Long, ByVal lngFreightTermID As Long, ByVal lngLocationID As Long, ByVal lngDropLocationID As Long, ByVal bolRush As Boolean, ByVal bolEmptyRequest As Boolean, ByVal strNotes As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementSave", New Object() {strAccessCode, intTrailerID, strArrivalDate, lngFromLocationID, lngToLocationID, strStatus, lngCarrierID, strTrailer, strNewTrailer, lngSizeID, strDriver, intDockDoorID, strLotNumber, lngShipMethodID, lngFreightTermID, lngLocationID, lngDropLocationID, bolRush, bolEmptyRequest, strNotes, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply in the same layout as the blocking save: the id is in slot 1, the
        ''' message in slot 2 and the Boolean result in slot 0.
        ''' </summary>
        Public Function EndTrailerMovementSave(ByVal asyncResult As System.IAsyncResult, ByRef intTrailerID As Integer, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Has no return value, so the reply array starts directly with the ByRef parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementDelete(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerMovementDelete", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 here, not slot 1, because a Sub has no return value to fill the first slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The request carries the same values as TrailerMovementDelete. Completion and any
        ''' returned message arrive through EndTrailerMovementDelete.
        ''' </summary>
        Public Function BeginTrailerMovementDelete(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementDelete", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must still be called even though nothing is returned, because EndInvoke is where a
        ''' failure during the call is rethrown and where strMessage is filled in.
        ''' </summary>
        Public Sub EndTrailerMovementDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is the last parameter here rather than following the id, but as the only
        ''' ByRef parameter it still comes back in slot 1. Its position in the request array must
        ''' match the signature, so it stays last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerRTIList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            ' strUsername is sent in the fifth position, ahead of strMessage, matching the
            ' signature's order.
            Dim results() As Object = Me.Invoke("TrailerRTIList", New Object() {strAccessCode, intTrailerID, strModuleName, strPageName, strUsername, strMessage})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; strMessage is sent by value at the end, as in
        ''' the blocking call.
        ''' </summary>
        Public Function BeginTrailerRTIList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerRTIList", New Object() {strAccessCode, intTrailerID, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table in slot 0 and the message in slot 1 are unpacked in the same way as in
        ''' TrailerRTIList.
        ''' </summary>
        Public Function EndTrailerRTIList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A lookup call with no filter arguments of its own: only the access code, module name and
        ''' user name go out, together with the current strMessage. Unlike most of the trailer
        ''' calls, there is no page-name argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseFilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseFilterList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is second in both the signature and this array, and it is still the only
            ' value returned besides the table.
            Dim results() As Object = Me.Invoke("LeaseFilterList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument order matches LeaseFilterList, followed by the callback and the state
        ''' object.
        ''' </summary>
        Public Function BeginLeaseFilterList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseFilterList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the handle from BeginLeaseFilterList; the message comes back in slot 1.
        ''' </summary>
        Public Function EndLeaseFilterList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged lease query that, unlike the trailer grids, also returns intTotalPageCount. The
        ''' three ByRef parameters come back in declaration order: total records in slot 1, total
        ''' pages in slot 2 and the message in slot 3. The filter values are strings passed through
        ''' as given, including the two lease-date bounds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_LeaseNumber As String, ByVal filter_FromLeaseDate As String, ByVal filter_ToLeaseDate As String, ByVal filter_Company As String, ByVal filter_Warehouse As String, ByVal filter_ContactName As String, ByVal filter_LeaseType As String, ByVal filter_Status As String, ByVal intLocationID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strUserName As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String) As System.Data.DataTable
            ' strUserName sits before the ByRef counters and strModuleName after strMessage, an
            ' order different from the trailer calls. The array must keep exactly this order.
            Dim results() As Object = Me.Invoke("LeaseGridView", New Object() {strAccessCode, intStartRec, intEndRec, filter_LeaseNumber, filter_FromLeaseDate, filter_ToLeaseDate, filter_Company, filter_Warehouse, filter_ContactName, filter_LeaseType, filter_Status, intLocationID, sortcolumn, sortdir, strUserName, intTotalRecCount, intTotalPageCount, strMessage, strModuleName})
            intTotalRecCount = CType(results(1),Integer)
            ' The page count is read separately from the record count, so the two totals come
            ' straight from the service rather than being derived from each other here.
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The two counters and the message travel only outward here; their returned values are
        ''' read by EndLeaseGridView.
        ''' </summary>
        Public Function BeginLeaseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_LeaseNumber As String, ByVal filter_FromLeaseDate As String, ByVal filter_ToLeaseDate As String, ByVal filter_Company As String, ByVal filter_Warehouse As String, ByVal filter_ContactName As String, ByVal filter_LeaseType As String, ByVal filter_Status As String, ByVal intLocationID As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strUserName As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseGridView", New Object() {strAccessCode, intStartRec, intEndRec, filter_LeaseNumber, filter_FromLeaseDate, filter_ToLeaseDate, filter_Company, filter_Warehouse, filter_ContactName, filter_LeaseType, filter_Status, intLocationID, sortcolumn, sortdir, strUserName, intTotalRecCount, intTotalPageCount, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Has three ByRef outputs, matching slots 1 to 3 of the blocking call. Passing variables
        ''' in the wrong order would swap the record and page totals, because both are Integers.
        ''' </summary>
        Public Function EndLeaseGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as LeaseFilterList and differs only in the operation name and SOAP
        ''' action. The message comes back in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as the blocking LeaseTypeList, plus the callback and the state
        ''' object.
        ''' </summary>
        Public Function BeginLeaseTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseTypeList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply layout is identical to the blocking call: the table is in slot 0 and the
        ''' message in slot 1.
        ''' </summary>
        Public Function EndLeaseTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another lookup with the LeaseFilterList shape. Only the action string and operation name
        ''' distinguish it, so a typo in either would call a different operation or fail on the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseStatusList", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The request carries strMessage by value; the service's message is read in
        ''' EndLeaseStatusList.
        ''' </summary>
        Public Function BeginLeaseStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseStatusList", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks slot 1 into strMessage before returning the table from slot 0.
        ''' </summary>
        Public Function EndLeaseStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The only operation in this class that returns a DataSet instead of a DataTable, so the
        ''' reply can carry several tables. The casts in slot 0 here and in EndLeaseDetail must stay
        ''' DataSet to match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseDetail(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' lngLeaseID is a Long, so the boxed value is sent as a 64-bit integer, matching the
            ' parameter's declared type.
            Dim results() As Object = Me.Invoke("LeaseDetail", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same five values as LeaseDetail, followed by the callback and the state
        ''' object.
        ''' </summary>
        Public Function BeginLeaseDetail(ByVal strAccessCode As String, ByVal lngLeaseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseDetail", New Object() {strAccessCode, lngLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from slot 0 and the message from slot 1, as the blocking LeaseDetail
        ''' does.
        ''' </summary>
        Public Function EndLeaseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the lease id as an Integer, while LeaseDetail and LeaseSave use a Long. A caller
        ''' holding a Long id must narrow it, and converting a value above Integer.MaxValue throws
        ''' an OverflowException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaseSKUsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LeaseSKUsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Integer lease id goes out unchanged; the list and message come back through
        ''' EndLeaseSKUsList.
        ''' </summary>
        Public Function BeginLeaseSKUsList(ByVal strAccessCode As String, ByVal intLeaseID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LeaseSKUsList", New Object() {strAccessCode, intLeaseID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 1 and returns the table from slot 0.
        ''' </summary>
        Public Function EndLeaseSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef parameters: with no return value, lngLeaseID takes slot 0 and
        ''' strMessage slot 1. The lease id is a Long in both directions, so the cast must stay
        ''' Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LeaseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeaseSave(ByVal strAccessCode As String, ByRef lngLeaseID As Long, ByVal strFromLeaseDate As String, ByVal strToLeaseDate As String, ByVal intCompanyID As Integer, ByVal intWarehouseID As Integer, ByVal intStatusID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal intLeaseTypeID As Integer, ByVal strClauses As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' The current lngLeaseID value is sent as the second entry, before the date range and
            ' the other lease fields, matching the signature.
            Dim results() As Object = Me.Invoke("LeaseSave", New Object() {strAccessCode, lngLeaseID, strFromLeaseDate, strToLeaseDate, intCompanyID, intWarehouseID, intStatusID, strContactName, strContactPhone, strContactEmail, intLeaseTypeID, strClauses, strUsername, strMessage, strModuleName})
            ' lngLeaseID is overwritten with the id the service returns. Its incoming value has
            ' already gone out in the request above, so the caller sees only the service's value
            ' afterwards.
            lngLeaseID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
    End Class
    
End Namespace

' Wraps a set of remote trailer, dock-door and SKU/RTI web-service operations as client-side proxy
' methods that send each call as a SOAP request over HTTP through the inherited
' SoapHttpClientProtocol plumbing. Each operation normally comes as a trio: a blocking method that
' calls Invoke, a Begin method that starts the same request with BeginInvoke, and an End method
' that collects the reply with EndInvoke. Every blocking and End method reads one object array
' from the base class, where the return value (if any) comes first and each ByRef parameter
' follows in declaration order, and copies those slots back to the caller. No state is kept
' between calls beyond what the base class holds, such as the endpoint URL and credentials.
' Argument order in each object array must match the parameter order the service expects.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document-literal, wrapped style means the request body is one element named after the
        ''' operation, with each argument as a child element in the order listed, and the SOAP
        ''' action string must match the one the service publishes. Returns the dock-door table for
        ''' one location, plus a status text from the service in strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDockDoorsByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerDockDoorsByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage goes out with the request as well as coming back, so whatever the caller
            ' had in it is sent to the service too.
            Dim results() As Object = Me.Invoke("TrailerDockDoorsByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array puts the function result at index 0 and the ByRef outputs after it;
            ' with strMessage as the only ByRef parameter it sits at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; strMessage is ByVal here because outputs only
        ''' reach the caller through EndTrailerDockDoorsByLocation. The IAsyncResult returned, or
        ''' the one handed to callback, must be passed to that End method to get the table and
        ''' message.
        ''' </summary>
        Public Function BeginTrailerDockDoorsByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerDockDoorsByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called with the IAsyncResult from BeginTrailerDockDoorsByLocation. EndInvoke
        ''' waits for the reply if it has not arrived yet, then the same slot layout as the blocking
        ''' call applies: table at 0, message at 1.
        ''' </summary>
        Public Function EndTrailerDockDoorsByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Records a pickup for a trailer and carrier. Because this is a Sub with no return value,
        ''' the reply array starts directly with the ByRef parameters: dtPickupDate at 0 and
        ''' strMessage at 1, so the date the service sends back replaces the caller's date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSavePickup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSavePickup(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal strTrailerNumber As String, ByRef dtPickupDate As Date, ByVal lngPercentFullID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' If Invoke throws on a fault or transport error, neither dtPickupDate nor strMessage
            ' is assigned and the caller keeps its original values.
            Dim results() As Object = Me.Invoke("TrailerSavePickup", New Object() {strAccessCode, intTrailerID, intCarrierID, strTrailerNumber, dtPickupDate, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName})
            ' CType to Date does not parse text; the slot already holds a Date deserialized by the
            ' base class. A missing value would convert to the default Date rather than throw.
            dtPickupDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Async start of TrailerSavePickup; dtPickupDate and strMessage are sent as plain inputs,
        ''' and the server's versions come back only through EndTrailerSavePickup.
        ''' </summary>
        Public Function BeginTrailerSavePickup(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal strTrailerNumber As String, ByVal dtPickupDate As Date, ByVal lngPercentFullID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSavePickup", New Object() {strAccessCode, intTrailerID, intCarrierID, strTrailerNumber, dtPickupDate, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the two ByRef outputs in the same order as the blocking call, date first and
        ''' message second, since this operation has no return value.
        ''' </summary>
        Public Sub EndTrailerSavePickup(ByVal asyncResult As System.IAsyncResult, ByRef dtPickupDate As Date, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            dtPickupDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Saves delivery details for a trailer at a dock door with a lot number. strMessage is the
        ''' only ByRef parameter and there is no return value, so it occupies index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSaveDelivery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSaveDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngPercentFullID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerSaveDelivery", New Object() {strAccessCode, intTrailerID, intDockDoorID, strLotNumber, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start of TrailerSaveDelivery; the reply's message is available only from
        ''' EndTrailerSaveDelivery.
        ''' </summary>
        Public Function BeginTrailerSaveDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngPercentFullID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSaveDelivery", New Object() {strAccessCode, intTrailerID, intDockDoorID, strLotNumber, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0, matching the layout of the blocking call.
        ''' </summary>
        Public Sub EndTrailerSaveDelivery(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches a trailer list filtered by trailer, origin location, carrier and the empty flag,
        ''' all passed through unchanged to the service, which does the filtering.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmptyTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmptyTrailersList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intFromLocationID As Integer, ByVal intCarrierID As Integer, ByVal bolIsEmpty As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("EmptyTrailersList", New Object() {strAccessCode, intTrailerID, intFromLocationID, intCarrierID, bolIsEmpty, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message because index 0 is taken by the returned DataTable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of EmptyTrailersList; pair with EndEmptyTrailersList using the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginEmptyTrailersList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intFromLocationID As Integer, ByVal intCarrierID As Integer, ByVal bolIsEmpty As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("EmptyTrailersList", New Object() {strAccessCode, intTrailerID, intFromLocationID, intCarrierID, bolIsEmpty, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as the blocking call: table at 0, message at 1.
        ''' </summary>
        Public Function EndEmptyTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Confirms delivery for one trailer, sending the name in strConfirmedBy; with no return
        ''' value the message is at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerConfirmDelivery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerConfirmDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strConfirmedBy As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerConfirmDelivery", New Object() {strAccessCode, intTrailerID, strConfirmedBy, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start of TrailerConfirmDelivery; the status message is read in
        ''' EndTrailerConfirmDelivery.
        ''' </summary>
        Public Function BeginTrailerConfirmDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strConfirmedBy As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerConfirmDelivery", New Object() {strAccessCode, intTrailerID, strConfirmedBy, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0.
        ''' </summary>
        Public Sub EndTrailerConfirmDelivery(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pages a trailer grid on the server: intStartRec and intEndRec choose the slice, the
        ''' filter text, sort column and direction are passed through as strings, and
        ''' intTotalRecCount reports the unpaged total so a caller can size its pager. For example,
        ''' a request for rows 21 to 40 returns at most 20 rows while intTotalRecCount can report
        ''' 135.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is declared before strMessage, so the count is at index 1 and the
            ' message at index 2. Reordering the parameters would make these casts read the wrong
            ' slots.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of TrailerGridView; intTotalRecCount and strMessage are sent as plain
        ''' inputs, and the server's values come back through EndTrailerGridView.
        ''' </summary>
        Public Function BeginTrailerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same order as the blocking call: table at 0, count at 1, message at 2.
        ''' </summary>
        Public Function EndTrailerGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the detail table for one trailer. The id is a Long here, so it is serialized as
        ''' a 64-bit value, unlike the Integer trailer ids of the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of TrailerDetail; pair with EndTrailerDetail.
        ''' </summary>
        Public Function BeginTrailerDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0 and message at index 1, as in the blocking call.
        ''' </summary>
        Public Function EndTrailerDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a trailer and returns a Boolean from the service. intTrailerID is ByRef, so the id
        ''' the service sends back overwrites the caller's value. Here strUserName comes before
        ''' strMessage, unlike most operations in this class, and the argument array must keep this
        ''' exact order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerSave(ByVal strAccessCode As String, ByRef intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal intLocationID As Integer, ByVal strTrailer As String, ByVal bolIsEmpty As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("TrailerSave", New Object() {strAccessCode, intTrailerID, intCarrierID, intLocationID, strTrailer, bolIsEmpty, strUserName, strMessage, strModuleName, strPageName})
            ' Slots are 0 the Boolean, 1 the trailer id, 2 the message, following the ByRef
            ' declaration order.
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Async start of TrailerSave; the id the service assigns is only visible after
        ''' EndTrailerSave.
        ''' </summary>
        Public Function BeginTrailerSave(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal intLocationID As Integer, ByVal strTrailer As String, ByVal bolIsEmpty As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSave", New Object() {strAccessCode, intTrailerID, intCarrierID, intLocationID, strTrailer, bolIsEmpty, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean, id and message from the same slots as the blocking call.
        ''' </summary>
        Public Function EndTrailerSave(ByVal asyncResult As System.IAsyncResult, ByRef intTrailerID As Integer, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes one trailer; the only output is the status message at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerDelete(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerDelete", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start of TrailerDelete; the message comes back through EndTrailerDelete.
        ''' </summary>
        Public Function BeginTrailerDelete(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerDelete", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0.
        ''' </summary>
        Public Sub EndTrailerDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pages one trailer's movement history between two dates, with start and end record
        ''' numbers, a filter and sort passed through, and intFirstTIme sent as given. Unlike
        ''' TrailerGridView, strMessage is declared before intTotalRecCount, so the slot order of
        ''' the two outputs is reversed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementByTrailers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementByTrailers(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TrailerMovementByTrailers", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strPageName, strUserName})
            ' Message at index 1 and count at index 2. Copying the TrailerGridView casts here
            ' would read the wrong slots.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of TrailerMovementByTrailers; both outputs are returned only by
        ''' EndTrailerMovementByTrailers.
        ''' </summary>
        Public Function BeginTrailerMovementByTrailers(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementByTrailers", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors the blocking call: table at 0, message at 1, count at 2.
        ''' </summary>
        Public Function EndTrailerMovementByTrailers(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the activity date as a string and the activity name as text, with no client-side
        ''' parsing, so any date format rules are applied by the service. The message is at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSavePickupOrDeliveryDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSavePickupOrDeliveryDate(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivityDate As String, ByVal strActivity As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerSavePickupOrDeliveryDate", New Object() {strAccessCode, intTrailerID, strActivityDate, strActivity, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start of TrailerSavePickupOrDeliveryDate; pair with the matching End method.
        ''' </summary>
        Public Function BeginTrailerSavePickupOrDeliveryDate(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivityDate As String, ByVal strActivity As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSavePickupOrDeliveryDate", New Object() {strAccessCode, intTrailerID, strActivityDate, strActivity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0.
        ''' </summary>
        Public Sub EndTrailerSavePickupOrDeliveryDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the trailer calls, this takes no access code or module, page and user strings. It
        ''' sends a SystemAuditModel object instead, serialized into the request, and returns a
        ''' DataSet rather than a DataTable. Paging and sorting arguments are passed through
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURTITransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURTITransactions(ByVal intSKUID As Integer, ByVal intRTIID As Integer, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SKURTITransactions", New Object() {intSKUID, intRTIID, startrec, endrec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The caller's variable is repointed to the object deserialized from the reply, so
            ' references held elsewhere to the object passed in do not see the service's changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Async start of SKURTITransactions; the audit object is passed ByVal and the updated one
        ''' comes back through EndSKURTITransactions.
        ''' </summary>
        Public Function BeginSKURTITransactions(ByVal intSKUID As Integer, ByVal intRTIID As Integer, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURTITransactions", New Object() {intSKUID, intRTIID, startrec, endrec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DataSet at index 0 and audit object at index 1, as in the blocking call.
        ''' </summary>
        Public Function EndSKURTITransactions(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Moves one trailer to the confirm stage; the only output is the status message at index
        ''' 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSaveMoveToConfirmStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSaveMoveToConfirmStage(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerSaveMoveToConfirmStage", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start of TrailerSaveMoveToConfirmStage; pair with the End method below using the
        ''' same IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerSaveMoveToConfirmStage(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSaveMoveToConfirmStage", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output at index 0.
        ''' </summary>
        Public Sub EndTrailerSaveMoveToConfirmStage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Records a fuel or lunch activity for a trailer, with intInOut passed as a plain integer.
        ''' dtRecordDate is both sent and returned, so the date the service replies with replaces
        ''' the caller's. With no return value, the date is at index 0 and the message at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementSaveFuelOrLunch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementSaveFuelOrLunch(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByRef dtRecordDate As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TrailerMovementSaveFuelOrLunch", New Object() {strAccessCode, intTrailerID, strActivity, intInOut, dtRecordDate, strMessage, strModuleName, strPageName, strUserName})
            ' As in TrailerSavePickup, both values are assigned only after Invoke returns
            ' normally; on an exception the caller's date and message stay as they were.
            dtRecordDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
    End Class
    
End Namespace

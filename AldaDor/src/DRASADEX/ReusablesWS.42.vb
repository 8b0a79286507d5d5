' Client-side SOAP proxy members that pass report-log, trailer, trailer-movement and dock-door
' operations to a remote web service and return its DataSet or DataTable payloads along with
' status text. Each operation has a blocking call through Invoke, and most also have a Begin/End
' pair through BeginInvoke and EndInvoke. An End method must receive the IAsyncResult that its own
' Begin method produced. Arguments travel as a positional object array. The reply comes back as an
' object array holding the return value first, when there is one, followed by each ByRef parameter
' in declaration order.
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
        ''' Starts the grid query without waiting. intStartRec and intEndRec bound the requested
        ''' rows. intTotalRecCount and strMessage are sent only as outgoing request values; the
        ''' service's values for them arrive through EndServiceGridView.
        ''' </summary>
        Public Function BeginServiceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke finds the SOAP message shape by this operation name string, so the
            ' string must match a proxy method that carries the SOAP attribute. The array must
            ' follow that method's parameter order, because each element is written as the
            ' matching wrapped parameter.
            Return Me.BeginInvoke("ServiceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if it has not come yet, then unpacks it. The DataSet is
        ''' at index 0, the total count at index 1 and the message at index 2, which is the return
        ''' value followed by the ByRef values in signature order.
        ''' </summary>
        Public Function EndServiceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' EndInvoke rethrows any SOAP fault or transport error from the call, and the ByRef
            ' outputs below are then never assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the reply element is Nothing, CType to Integer yields 0 rather than failing,
            ' because Integer is a value type.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request is a single element named after the
        ''' operation, with one child per parameter, and the first argument becomes the SOAPAction
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportLogSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReportLogSave(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByVal intLocationID As Integer, ByVal intReportLogID As Integer, ByVal intAction As Integer, ByVal strDate As String, ByVal strNotes As String, ByVal strTicketNumber As String, ByVal strName As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Every parameter is sent, including the ByRef strMessage, so the caller's current
            ' message text goes out in the request as well as coming back.
            Dim results() As Object = Me.Invoke("ReportLogSave", New Object() {strAccessCode, intDeviceID, intLocationID, intReportLogID, intAction, strDate, strNotes, strTicketNumber, strName, strUsername, strMessage, strModuleName, strPageName})
            ' A Sub has no return slot, so its first ByRef parameter, strMessage, sits at index 0.
            ' In the Functions of this class the message moves to index 1 or 2.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is ByVal here because it only supplies the outgoing value. The service's
        ''' message is read through EndReportLogSave.
        ''' </summary>
        Public Function BeginReportLogSave(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByVal intLocationID As Integer, ByVal intReportLogID As Integer, ByVal intAction As Integer, ByVal strDate As String, ByVal strNotes As String, ByVal strTicketNumber As String, ByVal strName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportLogSave", New Object() {strAccessCode, intDeviceID, intLocationID, intReportLogID, intAction, strDate, strNotes, strTicketNumber, strName, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginReportLogSave. An IAsyncResult from another
        ''' Begin call would have a reply of a different shape, and this method would misread it.
        ''' </summary>
        Public Sub EndReportLogSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportLogDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReportLogDelete(ByVal strAccessCode As String, ByVal intReportLogID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The reply carries only the message text, so apart from a thrown fault, strMessage is
            ' the only feedback on the delete.
            Dim results() As Object = Me.Invoke("ReportLogDelete", New Object() {strAccessCode, intReportLogID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async form of ReportLogDelete. Its outgoing arguments are in the same order as the
        ''' blocking call.
        ''' </summary>
        Public Function BeginReportLogDelete(ByVal strAccessCode As String, ByVal intReportLogID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportLogDelete", New Object() {strAccessCode, intReportLogID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndReportLogDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Index 0 is the message, because the operation has no return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportLogList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportLogList(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intDeviceID is the only record selector sent with the access code and the module,
            ' page and user names.
            Dim results() As Object = Me.Invoke("ReportLogList", New Object() {strAccessCode, intDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 rather than 0, because index 0 holds the returned DataTable. For example,
            ' the reply {table, "text"} sets strMessage to "text".
            strMessage = CType(results(1),String)
            ' A null reply value reaches the caller as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message passed in is only an outgoing value. EndReportLogList supplies the service's
        ''' message.
        ''' </summary>
        Public Function BeginReportLogList(ByVal strAccessCode As String, ByVal intDeviceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportLogList", New Object() {strAccessCode, intDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndReportLogList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Same layout as the blocking call: the table is at 0 and the message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovement(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No record filter is sent. Only the access code, the current message and the module,
            ' page and user names go out.
            Dim results() As Object = Me.Invoke("TrailerMovement", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the DataTable return value takes index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async form of TrailerMovement. The arguments are in the same order as the blocking call.
        ''' </summary>
        Public Function BeginTrailerMovement(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovement", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTrailerMovement(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for completion if needed and rethrows a fault before anything is
            ' unpacked.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDockDoorsByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerDockDoorsByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intLocationID is the only selector sent. The table comes back at index 0 and the
            ' message at index 1.
            Dim results() As Object = Me.Invoke("TrailerDockDoorsByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerDockDoorsByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must stay identical to the blocking call's, because both map onto
            ' the same attributed method.
            Return Me.BeginInvoke("TrailerDockDoorsByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTrailerDockDoorsByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks in the same order as the blocking call: the table at 0, the message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSavePickup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSavePickup(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal strTrailerNumber As String, ByRef dtPickupDate As Date, ByVal lngPercentFullID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' dtPickupDate is ByRef, so it is sent with the caller's value and then replaced by
            ' the service's value. The Date travels as an XML date-time.
            Dim results() As Object = Me.Invoke("TrailerSavePickup", New Object() {strAccessCode, intTrailerID, intCarrierID, strTrailerNumber, dtPickupDate, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef parameter, dtPickupDate, is at index 0 and
            ' strMessage at index 1. Reordering the ByRef parameters in the signature would swap
            ' these indexes.
            dtPickupDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The pickup date passed here is only the outgoing value. EndTrailerSavePickup returns the
        ''' service's date.
        ''' </summary>
        Public Function BeginTrailerSavePickup(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal strTrailerNumber As String, ByVal dtPickupDate As Date, ByVal lngPercentFullID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerSavePickup", New Object() {strAccessCode, intTrailerID, intCarrierID, strTrailerNumber, dtPickupDate, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same layout as the blocking call: the date at 0 and the message at 1.
        ''' </summary>
        Public Sub EndTrailerSavePickup(ByVal asyncResult As System.IAsyncResult, ByRef dtPickupDate As Date, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the element is Nothing, CType to Date yields Date's default value (midnight,
            ' first day of year 1) instead of raising an error.
            dtPickupDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSaveDelivery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSaveDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngPercentFullID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strLotNumber and intDockDoorID go out alongside the trailer id. The message is the
            ' only value read back.
            Dim results() As Object = Me.Invoke("TrailerSaveDelivery", New Object() {strAccessCode, intTrailerID, intDockDoorID, strLotNumber, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 because the operation returns nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginTrailerSaveDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intDockDoorID As Integer, ByVal strLotNumber As String, ByVal lngPercentFullID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of TrailerSaveDelivery. Its argument order must match the blocking call.
            Return Me.BeginInvoke("TrailerSaveDelivery", New Object() {strAccessCode, intTrailerID, intDockDoorID, strLotNumber, lngPercentFullID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTrailerSaveDelivery(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from index 0, the same as the blocking call.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmptyTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmptyTrailersList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intFromLocationID As Integer, ByVal intCarrierID As Integer, ByVal bolIsEmpty As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' bolIsEmpty is sent as an XML boolean along with the trailer, from-location and
            ' carrier ids. How zero ids are interpreted is up to the service.
            Dim results() As Object = Me.Invoke("EmptyTrailersList", New Object() {strAccessCode, intTrailerID, intFromLocationID, intCarrierID, bolIsEmpty, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable return value holds index 0, so the message is at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginEmptyTrailersList(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intFromLocationID As Integer, ByVal intCarrierID As Integer, ByVal bolIsEmpty As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message argument here is only the outgoing value.
            Return Me.BeginInvoke("EmptyTrailersList", New Object() {strAccessCode, intTrailerID, intFromLocationID, intCarrierID, bolIsEmpty, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndEmptyTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: the table at 0, the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerConfirmDelivery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerConfirmDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strConfirmedBy As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strConfirmedBy is sent as a separate value from strUserName, and both go into the
            ' request.
            Dim results() As Object = Me.Invoke("TrailerConfirmDelivery", New Object() {strAccessCode, intTrailerID, strConfirmedBy, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 because the operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginTrailerConfirmDelivery(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strConfirmedBy As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of TrailerConfirmDelivery. The service's message is read through
            ' EndTrailerConfirmDelivery.
            Return Me.BeginInvoke("TrailerConfirmDelivery", New Object() {strAccessCode, intTrailerID, strConfirmedBy, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTrailerConfirmDelivery(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the message from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngPreferredLocationID is a Long, so it is serialized as a 64-bit value.
            ' intTotalRecCount is ByRef, so its current value is sent even though the service
            ' replaces it.
            Dim results() As Object = Me.Invoke("TrailerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The return value is at 0, followed by the ByRef values in signature order: the count
            ' at 1 and the message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are outgoing-only here. EndTrailerGridView returns
            ' the service's values.
            Return Me.BeginInvoke("TrailerGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTrailerGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until done and rethrows any fault before the outputs are set.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same order as the blocking call: the count at 1, the message at 2, and the table at
            ' 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngTrailerID is a Long here, while other trailer calls take Integer ids. Callers
            ' holding an Integer id have it widened implicitly.
            Dim results() As Object = Me.Invoke("TrailerDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the DataTable return value.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerDetail(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Long trailer id is sent as-is in the array.
            Return Me.BeginInvoke("TrailerDetail", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndTrailerDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: the table at 0, the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerSave(ByVal strAccessCode As String, ByRef intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal intLocationID As Integer, ByVal strTrailer As String, ByVal bolIsEmpty As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Here strUserName comes before strMessage, unlike most calls in this class, and the
            ' array follows that order. intTrailerID is ByRef, so it goes out with the caller's
            ' value and is overwritten with the service's value.
            Dim results() As Object = Me.Invoke("TrailerSave", New Object() {strAccessCode, intTrailerID, intCarrierID, intLocationID, strTrailer, bolIsEmpty, strUserName, strMessage, strModuleName, strPageName})
            ' For example, the reply {True, 57, "ok"} sets intTrailerID to 57. The message becomes
            ' "ok" and the method returns True.
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The Boolean result is at index 0 because Functions put their return value first.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginTrailerSave(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal intCarrierID As Integer, ByVal intLocationID As Integer, ByVal strTrailer As String, ByVal bolIsEmpty As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTrailerID is outgoing-only here. EndTrailerSave returns the value the service
            ' assigned.
            Return Me.BeginInvoke("TrailerSave", New Object() {strAccessCode, intTrailerID, intCarrierID, intLocationID, strTrailer, bolIsEmpty, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndTrailerSave(ByVal asyncResult As System.IAsyncResult, ByRef intTrailerID As Integer, ByRef strMessage As String) As Boolean
            ' EndInvoke rethrows a fault, and the trailer id and message are then left unchanged.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: the Boolean at 0, the id at 1, the message at 2.
            intTrailerID = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerDelete(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only the trailer id identifies the record to delete. The message is the only value
            ' read back.
            Dim results() As Object = Me.Invoke("TrailerDelete", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 because the operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginTrailerDelete(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of TrailerDelete. Its argument order must match the blocking call.
            Return Me.BeginInvoke("TrailerDelete", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndTrailerDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginTrailerDelete so that the single-element
            ' reply is unpacked correctly.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementByTrailers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementByTrailers(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByRef intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intFirstTIme is sent as an Integer, and the date range goes out as XML date-times.
            ' intStartRec and intEndRec bound the requested rows.
            Dim results() As Object = Me.Invoke("TrailerMovementByTrailers", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strPageName, strUserName})
            ' In this signature strMessage comes before intTotalRecCount, so the message is at
            ' index 1 and the count at index 2, the reverse of TrailerGridView. Swapping these
            ' casts would misassign the values or raise an InvalidCastException.
            strMessage = CType(results(1),String)
            intTotalRecCount = CType(results(2),Integer)
            ' The DataTable return value is at index 0, as in every Function of this class.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Calls remote SOAP operations that take an access code, record or warehouse identifiers and
' module, page and user name fields, and return status text and, for list operations, a DataTable.
' Each blocking member packs its arguments into an object array in parameter order and passes it
' to the inherited Invoke, which sends a document/literal, wrapped request to the action named in
' the member's attribute. The reply array holds the return value first, if there is one, then each
' ByRef value in signature order. Begin members hand the same array to BeginInvoke and return at
' once; the matching End member takes that IAsyncResult, calls EndInvoke and unpacks the reply
' with the same indices as the blocking form. The endpoint, credentials and timeout live on the
' inherited SoapHttpClientProtocol base, not in these members.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts RRPDBQListByReportUpdate without blocking. BeginInvoke uses the string name to
        ''' find the operation's SOAP metadata on this class, so the name must match exactly a
        ''' member that carries a SoapDocumentMethodAttribute. A mismatch raises an exception at run
        ''' time even though the code compiles.
        ''' </summary>
        Public Function BeginRRPDBQListByReportUpdate(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage goes out with whatever value the caller holds. It is ByVal here because
            ' its reply value is only available later, through EndRRPDBQListByReportUpdate.
            Return Me.BeginInvoke("RRPDBQListByReportUpdate", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginRRPDBQListByReportUpdate. EndInvoke blocks until the
        ''' reply arrives and rethrows any SOAP fault or transport error from the call, and in that
        ''' case strMessage is left unchanged.
        ''' </summary>
        Public Function EndRRPDBQListByReportUpdate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply puts the DataTable at index 0 and strMessage at index 1. For a reply
            ' {table, "Done"}, strMessage becomes "Done" and table is returned. Reading index 0 as
            ' the message would fail the String conversion.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking call that sends the access code, warehouse identifier and audit fields, waits
        ''' for the service, and writes the reply text back into strMessage. It has no other output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQApproveAllTLs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQApproveAllTLs(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so the request also carries the caller's current value. Invoke
            ' pairs array elements with parameters by position, so this array must keep the exact
            ' parameter order of the Sub.
            Dim results() As Object = Me.Invoke("RRPDBQApproveAllTLs", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the reply array starts at the first ByRef parameter, so index
            ' 0 is strMessage. A null element leaves strMessage as Nothing.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Async form of RRPDBQApproveAllTLs. The caller's callback runs once the reply is ready,
        ''' and asyncState comes back unchanged through IAsyncResult.AsyncState, for example to
        ''' identify which request finished.
        ''' </summary>
        Public Function BeginRRPDBQApproveAllTLs(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQApproveAllTLs", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only an IAsyncResult returned by BeginRRPDBQApproveAllTLs. Its single read at
        ''' index 0 matches that operation's one-value reply.
        ''' </summary>
        Public Sub EndRRPDBQApproveAllTLs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as RRPDBQApproveAllTLs but targets its own action, so the
        ''' SOAPAction header and the wrapper element name differ while the body fields are
        ''' identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQApproveAllLTLs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQApproveAllLTLs(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The name string here and the action in the attribute above must both stay in step
            ' with the service. A mismatched name fails the method lookup at run time.
            Dim results() As Object = Me.Invoke("RRPDBQApproveAllLTLs", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Returns immediately. Completion, including any fault, can be observed only by passing
        ''' the returned IAsyncResult to EndRRPDBQApproveAllLTLs.
        ''' </summary>
        Public Function BeginRRPDBQApproveAllLTLs(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQApproveAllLTLs", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like the blocking form, it reads the one reply value at index 0 into strMessage.
        ''' </summary>
        Public Sub EndRRPDBQApproveAllLTLs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Acts on one record chosen by a Long identifier, plus a Boolean flag. XmlSerializer
        ''' writes bolToday as an xs:boolean, true or false, and the client gives the flag no
        ''' meaning of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQApprove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQApprove(ByVal strAccessCode As String, ByVal lngRRPDBQUniqueLocationTrailerID As Long, ByVal bolToday As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' bolToday sits between the identifier and strMessage, matching the signature.
            ' Reordering the signature without reordering this array would send values under the
            ' wrong elements or fail their type conversion.
            Dim results() As Object = Me.Invoke("RRPDBQApprove", New Object() {strAccessCode, lngRRPDBQUniqueLocationTrailerID, bolToday, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Sends the same seven values as RRPDBQApprove and returns an IAsyncResult for
        ''' EndRRPDBQApprove.
        ''' </summary>
        Public Function BeginRRPDBQApprove(ByVal strAccessCode As String, ByVal lngRRPDBQUniqueLocationTrailerID As Long, ByVal bolToday As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQApprove", New Object() {strAccessCode, lngRRPDBQUniqueLocationTrailerID, bolToday, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply has one slot because strMessage is the operation's only output.
        ''' </summary>
        Public Sub EndRRPDBQApprove(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Paged, filtered and sorted list. intStartRec, intEndRec, filterDynamic, sortcolumn and
        ''' sortdir are sent exactly as given, with no range or format check on the client. The
        ''' service returns a DataTable plus a count in intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQCombineTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQCombineTrailersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByVal lngRRPDBQUniqueLocationTrailerID As Long, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is also written into the request,
            ' even though only the returned value is used afterwards.
            Dim results() As Object = Me.Invoke("RRPDBQCombineTrailersList", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, lngRRPDBQUniqueLocationTrailerID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is the return value, then the ByRef values in signature order. For
            ' a reply {table, 240, "OK"}, intTotalRecCount becomes 240, strMessage becomes "OK",
            ' and table is returned. Swapping indices 1 and 2 would fail the Integer conversion
            ' for non-numeric text.
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here. Their starting values go into the
        ''' request, and their reply values come back only from EndRRPDBQCombineTrailersList.
        ''' </summary>
        Public Function BeginRRPDBQCombineTrailersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal lngRRPDBQUniqueLocationTrailerID As Long, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQCombineTrailersList", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, lngRRPDBQUniqueLocationTrailerID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRRPDBQCombineTrailersList. It unpacks the same
        ''' three-slot layout as the blocking form, so both must change together if the operation's
        ''' outputs change.
        ''' </summary>
        Public Function EndRRPDBQCombineTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The ByRef outputs are assigned only after EndInvoke succeeds, so a fault thrown
            ' there leaves both of the caller's variables untouched.
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends trailer text in newtrailers and one record identifier, and receives a DataTable.
        ''' UserName and strUserName are separate parameters, and each is sent in its own position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQGetTrailersToCombine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQGetTrailersToCombine(ByVal strAccessCode As String, ByVal newtrailers As String, ByVal lngRRPDBQUniqueLocationTrailerID As Long, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The two user name arguments are the fourth and eighth elements. Because Invoke
            ' matches elements to parameters by position, swapping them would silently exchange
            ' their values in the request.
            Dim results() As Object = Me.Invoke("RRPDBQGetTrailersToCombine", New Object() {strAccessCode, newtrailers, lngRRPDBQUniqueLocationTrailerID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' Only strMessage is ByRef, so the reply has two slots: the DataTable at 0 and
            ' strMessage at 1.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same eight values as the blocking call, with strMessage passed ByVal, and an
        ''' IAsyncResult for EndRRPDBQGetTrailersToCombine.
        ''' </summary>
        Public Function BeginRRPDBQGetTrailersToCombine(ByVal strAccessCode As String, ByVal newtrailers As String, ByVal lngRRPDBQUniqueLocationTrailerID As Long, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQGetTrailersToCombine", New Object() {strAccessCode, newtrailers, lngRRPDBQUniqueLocationTrailerID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors the blocking unpacking: message from index 1, table from index 0.
        ''' </summary>
        Public Function EndRRPDBQGetTrailersToCombine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves one record built from many values. Several lists travel as single text fields
        ''' (strRRPDBQUniqueLocationTrailerIDs, strSKUs, strQuantities, strOrderQuantities,
        ''' strSequences, strSupplierIDs). The client sends them verbatim and does not check that
        ''' they agree in item count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQSaveApprovedTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQSaveApprovedTrailer(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strRRPDBQUniqueLocationTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strOrderQuantities As String, ByVal strSequences As String, ByVal strSupplierIDs As String, ByVal strReportLink As String, ByVal strCrossDock As String, ByVal strState As String, ByVal strShipmentType As String, ByVal lngContainerCount As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' There are twenty-three arguments, in signature order. XmlSerializer writes the
            ' Double values as xs:double and the Long values, lngWarehouseID, lngLoadQuantity and
            ' lngContainerCount, as xs:long.
            Dim results() As Object = Me.Invoke("RRPDBQSaveApprovedTrailer", New Object() {strAccessCode, bolToday, strRRPDBQUniqueLocationTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strSKUs, strQuantities, strOrderQuantities, strSequences, strSupplierIDs, strReportLink, strCrossDock, strState, strShipmentType, lngContainerCount, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef parameter, so it alone comes back, at index 0.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Same twenty-three values as the blocking save, followed by the callback and state.
        ''' strMessage is ByVal here, and its reply value is read by EndRRPDBQSaveApprovedTrailer.
        ''' </summary>
        Public Function BeginRRPDBQSaveApprovedTrailer(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strRRPDBQUniqueLocationTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strOrderQuantities As String, ByVal strSequences As String, ByVal strSupplierIDs As String, ByVal strReportLink As String, ByVal strCrossDock As String, ByVal strState As String, ByVal strShipmentType As String, ByVal lngContainerCount As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQSaveApprovedTrailer", New Object() {strAccessCode, bolToday, strRRPDBQUniqueLocationTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strSKUs, strQuantities, strOrderQuantities, strSequences, strSupplierIDs, strReportLink, strCrossDock, strState, strShipmentType, lngContainerCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the save's one reply value into strMessage after EndInvoke has completed without a
        ''' fault.
        ''' </summary>
        Public Sub EndRRPDBQSaveApprovedTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Updates the report link of one record. The record identifier is sent as text here,
        ''' whereas RRPDBQFinalApproval takes lngRRPDBQApprovedtrailerID as a Long, so callers
        ''' convert differently for each.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQUpdateBOLReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQUpdateBOLReport(ByVal strAccessCode As String, ByVal strRRPDBQApprovedTrailerID As String, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("RRPDBQUpdateBOLReport", New Object() {strAccessCode, strRRPDBQApprovedTrailerID, strReportLink, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Sends the same seven values as RRPDBQUpdateBOLReport and returns an IAsyncResult for
        ''' EndRRPDBQUpdateBOLReport.
        ''' </summary>
        Public Function BeginRRPDBQUpdateBOLReport(ByVal strAccessCode As String, ByVal strRRPDBQApprovedTrailerID As String, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQUpdateBOLReport", New Object() {strAccessCode, strRRPDBQApprovedTrailerID, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One reply slot, holding strMessage.
        ''' </summary>
        Public Sub EndRRPDBQUpdateBOLReport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' A separate action from RRPDBQSaveApprovedTrailer, with a shorter argument list. It has
        ''' no strCrossDock, strState or lngContainerCount, so strShipmentType comes directly after
        ''' strReportLink.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQSaveApprovedTrailerCustomLogic", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQSaveApprovedTrailerCustomLogic(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strRRPDBQUniqueLocationTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strOrderQuantities As String, ByVal strSequences As String, ByVal strSupplierIDs As String, ByVal strReportLink As String, ByVal strShipmentType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' There are twenty arguments. Because the two save calls differ in the middle of their
            ' lists, reusing one array for the other would shift every later value onto the wrong
            ' parameter.
            Dim results() As Object = Me.Invoke("RRPDBQSaveApprovedTrailerCustomLogic", New Object() {strAccessCode, bolToday, strRRPDBQUniqueLocationTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strSKUs, strQuantities, strOrderQuantities, strSequences, strSupplierIDs, strReportLink, strShipmentType, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Same twenty values plus the callback and state. The operation's outputs are read by
        ''' EndRRPDBQSaveApprovedTrailerCustomLogic.
        ''' </summary>
        Public Function BeginRRPDBQSaveApprovedTrailerCustomLogic(ByVal strAccessCode As String, ByVal bolToday As Boolean, ByVal strRRPDBQUniqueLocationTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strOrderQuantities As String, ByVal strSequences As String, ByVal strSupplierIDs As String, ByVal strReportLink As String, ByVal strShipmentType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQSaveApprovedTrailerCustomLogic", New Object() {strAccessCode, bolToday, strRRPDBQUniqueLocationTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strSKUs, strQuantities, strOrderQuantities, strSequences, strSupplierIDs, strReportLink, strShipmentType, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads strMessage at index 0, as in the blocking custom save.
        ''' </summary>
        Public Sub EndRRPDBQSaveApprovedTrailerCustomLogic(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Paged list scoped by lngWarehouseID. Here the identifier comes before the paging values,
        ''' unlike RRPDBQCombineTrailersList, where the identifiers follow intTotalRecCount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQApprovedTrailersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQApprovedTrailersGridView(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are also sent in the request, carrying their current
            ' ByRef values.
            Dim results() As Object = Me.Invoke("RRPDBQApprovedTrailersGridView", New Object() {strAccessCode, lngWarehouseID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            ' Returns the page only after both outputs are set, using the same three-slot layout
            ' as the other paged lists.
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByVal copies of intTotalRecCount and strMessage only seed the request. The updated
        ''' values come from EndRRPDBQApprovedTrailersGridView.
        ''' </summary>
        Public Function BeginRRPDBQApprovedTrailersGridView(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQApprovedTrailersGridView", New Object() {strAccessCode, lngWarehouseID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRRPDBQApprovedTrailersGridView. The count is at
        ''' index 1 and the message at index 2.
        ''' </summary>
        Public Function EndRRPDBQApprovedTrailersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Acts on one record chosen by a Long identifier. The only output is the status text in
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQFinalApproval", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQFinalApproval(ByVal strAccessCode As String, ByVal lngRRPDBQApprovedtrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("RRPDBQFinalApproval", New Object() {strAccessCode, lngRRPDBQApprovedtrailerID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Sends the same six values as RRPDBQFinalApproval and returns an IAsyncResult for
        ''' EndRRPDBQFinalApproval.
        ''' </summary>
        Public Function BeginRRPDBQFinalApproval(ByVal strAccessCode As String, ByVal lngRRPDBQApprovedtrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQFinalApproval", New Object() {strAccessCode, lngRRPDBQApprovedtrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single reply value into strMessage.
        ''' </summary>
        Public Sub EndRRPDBQFinalApproval(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Same paging arguments and reply layout as RRPDBQApprovedTrailersGridView, with
        ''' lngPreferredLocationID in place of the warehouse identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQTrailerShipmentsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQTrailerShipmentsGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve arguments, with the location identifier second. The ByRef count and message
            ' are sent along with their current values.
            Dim results() As Object = Me.Invoke("RRPDBQTrailerShipmentsGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns at once. The page, count and message are available only from
        ''' EndRRPDBQTrailerShipmentsGridView.
        ''' </summary>
        Public Function BeginRRPDBQTrailerShipmentsGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPDBQTrailerShipmentsGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-slot reply: the page at 0, the count at 1, the message at 2. A fault
        ''' from EndInvoke leaves both ByRef values untouched.
        ''' </summary>
        Public Function EndRRPDBQTrailerShipmentsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1), Integer)
            strMessage = CType(results(2), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking call that sends one record identifier, the text strRequestedFor and a Long
        ''' arrival time identifier, and returns status text in strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQRequestFromLogiFlow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQRequestFromLogiFlow(ByVal strAccessCode As String, ByVal lngRRPDBQTrailerShipmentID As Long, ByVal strRequestedFor As String, ByVal lngArrivalTimeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eight arguments. strMessage is fifth and the only ByRef parameter, so it comes back
            ' at index 0.
            Dim results() As Object = Me.Invoke("RRPDBQRequestFromLogiFlow", New Object() {strAccessCode, lngRRPDBQTrailerShipmentID, strRequestedFor, lngArrivalTimeID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0), String)
        End Sub
        
    End Class
    
End Namespace

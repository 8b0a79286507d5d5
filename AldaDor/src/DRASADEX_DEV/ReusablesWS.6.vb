' Client-side SOAP proxy calls for a family of RRPDBQ web operations. Each operation has a
' blocking call and a Begin/End pair that send the same request asynchronously through the
' inherited SoapHttpClientProtocol machinery. Every call packs its arguments by position into an
' Object array and posts it under the tempuri.org action named in the method's attribute. It then
' unpacks the reply array, where a function's return value comes first and ByRef parameters follow
' in signature order. strMessage travels both ways: its current value is sent and then overwritten
' with the server's. A Begin call only yields its outputs when its IAsyncResult is passed to the
' matching End call.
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
        Public Overloads Sub EndRRPDBQAddedCMCTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the request started by the matching Begin call has finished,
            ' then returns the reply array. A SOAP fault or transport error raised during the call
            ' is thrown here, not when Begin was called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With no return value, the ByRef message is the first and only slot of the reply, so
            ' index 0 is read. A slot holding a non-string value would make CType throw
            ' InvalidCastException.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAcceptAndGroupSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RRPDBQAcceptAndGroupSuggested(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The action name must equal the name of this attributed method so that Invoke can
            ' find its SOAP metadata. The array must follow the parameter list exactly, because
            ' values are serialized by position under the parameter element names. strMessage is
            ' included because a ByRef argument is sent as well as received.
            Dim results() As Object = Me.Invoke("RRPDBQAcceptAndGroupSuggested", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUsername})
            ' Being a Sub, the reply has no return value, so the server's message sits at index 0
            ' and replaces whatever the caller passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQAcceptAndGroupSuggested(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values without blocking. strMessage is ByVal here, so the caller
            ' only gets the server's message by handing this IAsyncResult to
            ' EndRRPDBQAcceptAndGroupSuggested. If a callback is given it runs on completion, and
            ' asyncState comes back as IAsyncResult.AsyncState.
            Return Me.BeginInvoke("RRPDBQAcceptAndGroupSuggested", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRRPDBQAcceptAndGroupSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Needs the IAsyncResult returned by BeginRRPDBQAcceptAndGroupSuggested. EndInvoke
            ' waits if the call is still running and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply layout matches the blocking call: the message is the only slot.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQGroupFullTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RRPDBQGroupFullTrailerLoads(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strSequences As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strOrderQuantities As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sixteen values go out in signature order. The load figures go as typed Long and
            ' Double values. strSequences, strSKUs, strQuantities and strOrderQuantities are
            ' passed through unchanged as single strings, so the server, not this code, reads any
            ' internal format they carry.
            Dim results() As Object = Me.Invoke("RRPDBQGroupFullTrailerLoads", New Object() {strAccessCode, lngWarehouseID, lngLocationID, strSequences, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strReportLink, strSKUs, strQuantities, strOrderQuantities, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef parameter, so it is reply index 0 even though it is the
            ' thirteenth value sent.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQGroupFullTrailerLoads(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strSequences As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strOrderQuantities As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same sixteen-value array as the blocking call, plus the callback and state.
            ' The server's message can only be read through EndRRPDBQGroupFullTrailerLoads.
            Return Me.BeginInvoke("RRPDBQGroupFullTrailerLoads", New Object() {strAccessCode, lngWarehouseID, lngLocationID, strSequences, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strReportLink, strSKUs, strQuantities, strOrderQuantities, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRRPDBQGroupFullTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Rethrows any fault from the asynchronous grouping request before a message is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same single-slot reply as the blocking form, so index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQGroupCrossDockLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RRPDBQGroupCrossDockLoads(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strSequences As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strSKUs As String, ByVal strQuantities As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Mirrors the full-trailer grouping call without strOrderQuantities, so the array
            ' holds fifteen values. Each array must stay aligned with its own signature: a value
            ' shifted by one slot would be serialized under the wrong element name.
            Dim results() As Object = Me.Invoke("RRPDBQGroupCrossDockLoads", New Object() {strAccessCode, lngWarehouseID, lngLocationID, strSequences, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strReportLink, strSKUs, strQuantities, strMessage, strModuleName, strPageName, strUsername})
            ' The message is again the only output, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQGroupCrossDockLoads(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strSequences As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strSKUs As String, ByVal strQuantities As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same fifteen-value layout as RRPDBQGroupCrossDockLoads; the outputs are read by
            ' EndRRPDBQGroupCrossDockLoads.
            Return Me.BeginInvoke("RRPDBQGroupCrossDockLoads", New Object() {strAccessCode, lngWarehouseID, lngLocationID, strSequences, dblLoadVolume, lngLoadQuantity, dblVolumeUtil, dblLinearFeet, strReportLink, strSKUs, strQuantities, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRRPDBQGroupCrossDockLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for and unpacks the cross-dock grouping reply, rethrowing any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' No return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAcceptedAndAssignedOrdersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQAcceptedAndAssignedOrdersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The current intTotalRecCount and strMessage are sent along with the record range
            ' intStartRec..intEndRec and the filter and sort strings, because ByRef arguments are
            ' part of the request as well as the reply. The filter and sort strings go through
            ' untouched.
            Dim results() As Object = Me.Invoke("RRPDBQAcceptedAndAssignedOrdersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' A Function's reply puts the return value first, so the ByRef outputs move up by one.
            ' Index 1 is intTotalRecCount, the first ByRef parameter in the signature.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the second ByRef parameter, strMessage. Swapping those two parameters in
            ' the signature would mean swapping these indexes too.
            strMessage = CType(results(2),String)
            ' The DataTable is returned last in code but sits first in the reply array. A Nothing
            ' slot yields Nothing, and any other type makes CType throw.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQAcceptedAndAssignedOrdersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the count and message ByVal because a Begin call cannot hand back outputs.
            ' Both come back only through EndRRPDBQAcceptedAndAssignedOrdersGridView.
            Return Me.BeginInvoke("RRPDBQAcceptedAndAssignedOrdersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQAcceptedAndAssignedOrdersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke returns the same array shape as the blocking Invoke, so the index mapping
            ' below is the same: table at 0, count at 1, message at 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read after the ByRef outputs are set. If the cast fails, the caller's
            ' count and message have still been updated.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQUniqueLocationsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQUniqueLocationsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request shape and argument order as the accepted-and-assigned grid call, sent
            ' to a different operation name.
            Dim results() As Object = Me.Invoke("RRPDBQUniqueLocationsGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The return value at index 0 pushes the count to index 1 and the message to index 2.
            intTotalRecCount = CType(results(1),Integer)
            ' Second ByRef parameter, so index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQUniqueLocationsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eleven values plus callback and state; count and message are read later through
            ' EndRRPDBQUniqueLocationsGridView.
            Return Me.BeginInvoke("RRPDBQUniqueLocationsGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQUniqueLocationsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any failure from the asynchronous grid request before the outputs are
            ' unpacked.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same offsets as the blocking form: count at 1, message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable comes from slot 0, as in every function-style call in this class.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQUniqueLocations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQUniqueLocations(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Only five values are sent, with no warehouse, range or sort argument, so this
            ' request has no filtering input beyond the access code.
            Dim results() As Object = Me.Invoke("RRPDBQUniqueLocations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' With one ByRef parameter after the return value, the message is at index 1, unlike
            ' the Sub calls where it sits at index 0.
            strMessage = CType(results(1),String)
            ' The DataTable return value is in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQUniqueLocations(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five values plus callback and state; the table and message come back from
            ' EndRRPDBQUniqueLocations.
            Return Me.BeginInvoke("RRPDBQUniqueLocations", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQUniqueLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the listing reply arrives and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the message, as in the blocking form, because the table fills index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQAccept", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RRPDBQAccept(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngRRPDBQOpenOrderID is the only record-specific argument. The reply carries nothing
            ' but the message.
            Dim results() As Object = Me.Invoke("RRPDBQAccept", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub with one ByRef parameter, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQAccept(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values; the message is available only from EndRRPDBQAccept.
            Return Me.BeginInvoke("RRPDBQAccept", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRRPDBQAccept(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginRRPDBQAccept and rethrows any failure from
            ' that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQRelease", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RRPDBQRelease(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Same argument shape as RRPDBQAccept, sent to the RRPDBQRelease operation. The two
            ' differ only in the action name, so a wrong name string here would send the other
            ' operation with no compile-time error.
            Dim results() As Object = Me.Invoke("RRPDBQRelease", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0, as for RRPDBQAccept.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPDBQRelease(ByVal strAccessCode As String, ByVal lngRRPDBQOpenOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The action name string must stay "RRPDBQRelease" to match the attributed method that
            ' supplies the SOAP metadata.
            Return Me.BeginInvoke("RRPDBQRelease", New Object() {strAccessCode, lngRRPDBQOpenOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRRPDBQRelease(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the release reply and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQListByLocation(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes only lngWarehouseID besides the common access and logging strings, the same
            ' shape as the other single-warehouse listing calls.
            Dim results() As Object = Me.Invoke("RRPDBQListByLocation", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the DataTable occupies index 0.
            strMessage = CType(results(1),String)
            ' Returns the table from slot 0; Nothing passes through as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQListByLocation(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values without blocking; collect the table with
            ' EndRRPDBQListByLocation.
            Return Me.BeginInvoke("RRPDBQListByLocation", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Same reply shape as the blocking listing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQListByCrossDock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQListByCrossDock(ByVal strAccessCode As String, ByVal lngPriority As Long, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngPriority comes before lngWarehouseID in both the signature and the array. The two
            ' must stay in step because values are matched to element names by position, and both
            ' are Long, so a swap would not be caught by type.
            Dim results() As Object = Me.Invoke("RRPDBQListByCrossDock", New Object() {strAccessCode, lngPriority, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The table is at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQListByCrossDock(ByVal strAccessCode As String, ByVal lngPriority As Long, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Seven values, in the same order as the blocking call.
            Return Me.BeginInvoke("RRPDBQListByCrossDock", New Object() {strAccessCode, lngPriority, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQListByCrossDock(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any failure from the asynchronous cross-dock listing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 here as well.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQListByCustomLogic", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQListByCustomLogic(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngRuleID comes before lngWarehouseID, the same positional layout as the cross-dock
            ' listing. Both are Long, so keeping their order is the only thing that keeps them
            ' apart on the wire.
            Dim results() As Object = Me.Invoke("RRPDBQListByCustomLogic", New Object() {strAccessCode, lngRuleID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the table in the reply, at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQListByCustomLogic(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-value layout; outputs are read through EndRRPDBQListByCustomLogic.
            Return Me.BeginInvoke("RRPDBQListByCustomLogic", New Object() {strAccessCode, lngRuleID, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQListByCustomLogic(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the custom-logic listing returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQListByState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQListByState(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Single-warehouse listing with the same argument layout as RRPDBQListByLocation,
            ' differing only in the operation name.
            Dim results() As Object = Me.Invoke("RRPDBQListByState", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQListByState(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values; the table arrives through EndRRPDBQListByState.
            Return Me.BeginInvoke("RRPDBQListByState", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQListByState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any fault raised by the asynchronous state listing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQListByTL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQListByTL(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same single-warehouse layout again, sent to the RRPDBQListByTL operation.
            Dim results() As Object = Me.Invoke("RRPDBQListByTL", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the table is at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRRPDBQListByTL(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values without blocking; pair it with EndRRPDBQListByTL.
            Return Me.BeginInvoke("RRPDBQListByTL", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRRPDBQListByTL(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply and surfaces any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQListByReportUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RRPDBQListByReportUpdate(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same single-warehouse argument layout as the other listing calls, sent under the
            ' RRPDBQListByReportUpdate action.
            Dim results() As Object = Me.Invoke("RRPDBQListByReportUpdate", New Object() {strAccessCode, lngWarehouseID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the DataTable.
            strMessage = CType(results(1),String)
            ' The table from slot 0 is returned as the function result.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

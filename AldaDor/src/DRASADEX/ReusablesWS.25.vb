' Acts as a SOAP client for a remote web service. Each remote operation has a blocking method plus
' a Begin/End pair for asynchronous use, all routed through the Invoke, BeginInvoke and EndInvoke
' methods inherited from SoapHttpClientProtocol. The attributed blocking method carries the SOAP
' action and the wrapped, literal message layout, and the matching Begin method reuses that
' metadata by passing the same operation name string. Inputs go out as an object array in declared
' parameter order. Replies come back as an object array holding the return value first, if there
' is one, then each ByRef value in signature order, and the methods cast these back into their
' return value and ByRef arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Finishes an asynchronous LocationSKU call: EndInvoke blocks until the reply has arrived
        ''' and rethrows any SOAP fault or transport error, then yields the table at index 0
        ''' followed by the two ByRef outputs in their declared order.
        ''' </summary>
        Public Overloads Function EndLocationSKU(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count sits between the table and the message because ByRef outputs keep their
            ' signature order after the return value; if this element were Nothing, CType to
            ' Integer would give 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned last, so both ByRef outputs are already assigned even when the
            ' caller uses only the return value.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Wrapped style puts every parameter as
        ''' a child element of a single request element named after the operation, and Literal means
        ''' plain XML without SOAP-encoding type attributes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPDemandChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MRPDemandChart(ByVal strAccessCode As String, ByVal intSKUID As Long, ByVal intLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array must list arguments in this method's parameter order, because Invoke pairs
            ' them with the parameters it reflects from the method whose name is passed;
            ' strMessage goes out with its current value since, being ByRef, it is both an input
            ' and an output.
            Dim results() As Object = Me.Invoke("MRPDemandChart", New Object() {strAccessCode, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable return takes index 0, so the only ByRef output, strMessage, is at
            ' index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because at this stage it is only a request input; its returned
        ''' value comes from EndMRPDemandChart, which must be given the IAsyncResult returned from
        ''' this call.
        ''' </summary>
        Public Function BeginMRPDemandChart(ByVal strAccessCode As String, ByVal intSKUID As Long, ByVal intLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must match the attributed synchronous method exactly, since that is
            ' where BeginInvoke finds the SOAP action and the message layout for this call.
            Return Me.BeginInvoke("MRPDemandChart", New Object() {strAccessCode, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same reply layout as the synchronous MRPDemandChart, with the table at 0 and
        ''' the message at 1; any fault raised by the server surfaces here rather than at Begin
        ''' time.
        ''' </summary>
        Public Overloads Function EndMRPDemandChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Operations declared as Sub have no return value in the reply, which moves every ByRef
        ''' output down one slot compared with the DataTable-returning calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPCancelOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPCancelOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intMRPID is sent as a plain integer element, and strMessage goes out holding
            ' whatever the caller's variable contains before the call.
            Dim results() As Object = Me.Invoke("MRPCancelOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, results(0) is the first ByRef parameter, which here is the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same inputs as MRPCancelOrder, with strMessage demoted to ByVal; callback runs when the
        ''' reply arrives and asyncState is handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginMRPCancelOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPCancelOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginMRPCancelOrder; passing one from a different
        ''' Begin call would unpack a reply with another operation's layout.
        ''' </summary>
        Public Sub EndMRPCancelOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same signature shape as MRPCancelOrder; only the SOAP action and the operation name
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPCreateOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPCreateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array order is identical to MRPCancelOrder's, so the same positional rules apply
            ' to what the server receives.
            Dim results() As Object = Me.Invoke("MRPCreateOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' A single ByRef parameter in a Sub gives a one-element reply array, so the message is
            ' at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns immediately after the request is started; the message is read later through
        ''' EndMRPCreateOrder.
        ''' </summary>
        Public Function BeginMRPCreateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPCreateOrder", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if the call is still running, then assigns the returned
        ''' message.
        ''' </summary>
        Public Sub EndMRPCreateOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Shares the six-parameter layout of the MRP order calls: access code, MRP id, ByRef
        ''' message, then module, page and user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAccept", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAccept(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The operation name string here is also the key under which Invoke finds this
            ' method's SOAP metadata, so it must not be changed independently of the method.
            Dim results() As Object = Me.Invoke("RRPAccept", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the message is the first and only reply element.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors RRPAccept, with the message passed by value as an input only.
        ''' </summary>
        Public Function BeginRRPAccept(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAccept", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same single-element reply as the synchronous RRPAccept.
        ''' </summary>
        Public Sub EndRRPAccept(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Another six-parameter operation with the same layout as RRPAccept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPRelease", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPRelease(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message, the third argument, is sent as input as well as returned.
            Dim results() As Object = Me.Invoke("RRPRelease", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' With only one ByRef parameter in a Sub, the message lands at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Started asynchronously; the result must be collected with EndRRPRelease.
        ''' </summary>
        Public Function BeginRRPRelease(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPRelease", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any server fault here, so callers handle errors at End rather than at
        ''' Begin.
        ''' </summary>
        Public Sub EndRRPRelease(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The parameter order differs from the other MRP calls: notes and user name come before
        ''' the ByRef message, and module and page name follow it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPReAssignOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPReAssignOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The array follows this signature rather than the order of the sibling operations, so
            ' reordering it to match them would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("MRPReAssignOrder", New Object() {strAccessCode, intMRPID, intLocationID, strNotes, strUserName, strMessage, strModuleName, strPageName})
            ' There are eight parameters, but only the sixth is ByRef and the Sub returns nothing,
            ' so the reply array has one element and the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Keeps the same unusual argument order as the synchronous MRPReAssignOrder, with the
        ''' message passed ByVal.
        ''' </summary>
        Public Function BeginMRPReAssignOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPReAssignOrder", New Object() {strAccessCode, intMRPID, intLocationID, strNotes, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Position in the signature does not affect reply indexing; only ByRef parameters are
        ''' returned, so the message is again results(0).
        ''' </summary>
        Public Sub EndMRPReAssignOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Uses the same ordering pattern as MRPReAssignOrder: user name before the ByRef message,
        ''' module and page after it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPUpdateOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MRPUpdateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' intQuantity is passed through unchanged, with no range check on this side.
            Dim results() As Object = Me.Invoke("MRPUpdateOrder", New Object() {strAccessCode, intMRPID, intQuantity, strUserName, strMessage, strModuleName, strPageName})
            ' The only ByRef output, so it occupies index 0 of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same seven values as MRPUpdateOrder, with the message as an input only.
        ''' </summary>
        Public Function BeginMRPUpdateOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intQuantity As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MRPUpdateOrder", New Object() {strAccessCode, intMRPID, intQuantity, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Retrieves the message from the reply that belongs to the given IAsyncResult.
        ''' </summary>
        Public Sub EndMRPUpdateOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A paged, filtered and sorted listing call: the record range, status filter, filter text,
        ''' sort column and direction are passed through as given, so any validation of them happens
        ''' on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidayGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HolidayGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both intTotalRecCount and strMessage are ByRef, so both are sent with their current
            ' values and both come back.
            Dim results() As Object = Me.Invoke("HolidayGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds the table at 0, the count at 1 and the message at 2, following the
            ' order of the ByRef parameters in the signature.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The count is set before the table is returned, so a caller can size its pager from
            ' intTotalRecCount as soon as the call ends.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here because both only feed the request; their
        ''' returned values come from EndHolidayGridView.
        ''' </summary>
        Public Function BeginHolidayGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidayGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-slot reply as HolidayGridView; the IAsyncResult must come from
        ''' BeginHolidayGridView.
        ''' </summary>
        Public Overloads Function EndHolidayGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The id is a Long and is serialized as a long element; the user parameter is spelled
        ''' strUsername, which becomes the element name in the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidayDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HolidayDetail(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Argument order mirrors the signature: access code, id, message, module, page, user
            ' name.
            Dim results() As Object = Me.Invoke("HolidayDetail", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername})
            ' The table is at index 0, so the lone ByRef message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Passes the same six values as HolidayDetail, with the message as an input only.
        ''' </summary>
        Public Function BeginHolidayDetail(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidayDetail", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 after assigning the message from slot 1.
        ''' </summary>
        Public Overloads Function EndHolidayDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The holiday date travels as a string, so this client applies no date parsing or format
        ''' check; location is a Long while region is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidaySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub HolidaySave(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strHolidayDate As String, ByVal lngLocationID As Long, ByVal intRegionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Nine arguments in signature order; the message is sixth and is sent with its current
            ' value.
            Dim results() As Object = Me.Invoke("HolidaySave", New Object() {strAccessCode, lngHolidayID, strHolidayDate, lngLocationID, intRegionID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub with a single ByRef parameter, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begins the save; the resulting message is only available through EndHolidaySave.
        ''' </summary>
        Public Function BeginHolidaySave(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strHolidayDate As String, ByVal lngLocationID As Long, ByVal intRegionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidaySave", New Object() {strAccessCode, lngHolidayID, strHolidayDate, lngLocationID, intRegionID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the save reply arrives and rethrows any fault, then assigns the message.
        ''' </summary>
        Public Sub EndHolidaySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same six-parameter shape as HolidayDetail, but declared as a Sub, so there is no table
        ''' in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidayDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub HolidayDelete(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The id is passed as a Long, matching lngHolidayID's declared type.
            Dim results() As Object = Me.Invoke("HolidayDelete", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the message moves from index 1, as in HolidayDetail, to index
            ' 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of HolidayDelete, with the message passed by value.
        ''' </summary>
        Public Function BeginHolidayDelete(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidayDelete", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the one-element reply produced by HolidayDelete.
        ''' </summary>
        Public Sub EndHolidayDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one takes no access code or caller strings: one tag
        ''' string goes in and two strings come back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecodeRFIDTag", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DecodeRFIDTag(ByVal sTag As String, ByRef sBarcode As String, ByRef sEPCStandard As String)
            ' sBarcode and sEPCStandard are ByRef, so they are sent with the caller's current
            ' values as well as returned.
            Dim results() As Object = Me.Invoke("DecodeRFIDTag", New Object() {sTag, sBarcode, sEPCStandard})
            ' With no return value, the outputs start at index 0 in signature order: barcode
            ' first, then the EPC standard.
            sBarcode = CType(results(0),String)
            sEPCStandard = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both outputs are ByVal here and only seed the request; EndDecodeRFIDTag supplies their
        ''' returned values.
        ''' </summary>
        Public Function BeginDecodeRFIDTag(ByVal sTag As String, ByVal sBarcode As String, ByVal sEPCStandard As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DecodeRFIDTag", New Object() {sTag, sBarcode, sEPCStandard}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both ByRef outputs are assigned in the same order and at the same indices as in the
        ''' synchronous DecodeRFIDTag.
        ''' </summary>
        Public Sub EndDecodeRFIDTag(ByVal asyncResult As System.IAsyncResult, ByRef sBarcode As String, ByRef sEPCStandard As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            sBarcode = CType(results(0),String)
            sEPCStandard = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Only the access code and caller strings go in; the table comes back at 0 and the message
        ''' at 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminFunctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdminFunctionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five arguments, of which only strMessage is ByRef.
            Dim results() As Object = Me.Invoke("AdminFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the message because slot 0 is taken by the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the list request; collect it with EndAdminFunctionList.
        ''' </summary>
        Public Function BeginAdminFunctionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same two-slot reply layout as the synchronous AdminFunctionList.
        ''' </summary>
        Public Overloads Function EndAdminFunctionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same signature and reply layout as AdminFunctionList under a different operation name
        ''' and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BulkActivityFunctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BulkActivityFunctionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the name string separates this call from AdminFunctionList at the Invoke level,
            ' so it must match this method's name.
            Dim results() As Object = Me.Invoke("BulkActivityFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The table is returned after the message has been copied out of slot 1.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form with the message as a plain input.
        ''' </summary>
        Public Function BeginBulkActivityFunctionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("BulkActivityFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BeginBulkActivityFunctionList for the reply layout to
        ''' match.
        ''' </summary>
        Public Overloads Function EndBulkActivityFunctionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strRTI is sent as a string exactly as given; the message is the only output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminDeleteRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminDeleteRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six arguments in signature order; the message is third.
            Dim results() As Object = Me.Invoke("AdminDeleteRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub with one ByRef parameter, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without waiting; the outcome message arrives through
        ''' EndAdminDeleteRTI.
        ''' </summary>
        Public Function BeginAdminDeleteRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminDeleteRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any server fault from the delete is rethrown here by EndInvoke.
        ''' </summary>
        Public Sub EndAdminDeleteRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The smallest operation signature here: no id or data parameters, only the access code,
        ''' the ByRef message and the module, page and user names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminKillSwitch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminKillSwitch(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Five arguments, with the message second.
            Dim results() As Object = Me.Invoke("AdminKillSwitch", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only reply element because the Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same five values as AdminKillSwitch, with the message passed ByVal.
        ''' </summary>
        Public Function BeginAdminKillSwitch(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminKillSwitch", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginAdminKillSwitch; blocks until the reply is
        ''' available.
        ''' </summary>
        Public Sub EndAdminKillSwitch(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Copies the sole reply element back into the caller's variable.
            strMessage = CType(results(0),String)
        End Sub
    End Class
End Namespace

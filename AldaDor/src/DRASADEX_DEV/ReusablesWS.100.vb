' Client proxy that sends each remote operation as a SOAP request over HTTP through the inherited
' SoapHttpClientProtocol, and hands back the reply, mostly as a DataTable. Every synchronous
' method follows one pattern. It packs its arguments into an object array in declared order, and
' Invoke serializes them under the operation name set in its SoapDocumentMethod attribute. The
' reply comes back as an object array holding the return value first, then the ByRef values in
' declaration order. Most operations also have a Begin/End pair that splits the same call in two.
' Begin starts it and returns an IAsyncResult, and End, given that object, waits for the reply and
' unpacks it the same way.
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
        
        ''' <summary>
        ''' Wrapped document/literal binding: the request body is one element named after the
        ''' operation, in the namespace given here, with one child per parameter in declared order.
        ''' Renaming a parameter or reordering the array below changes the message the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIMap", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIMap(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intFirstTIme As Integer, ByVal bolIsNS As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value is sent in the request and a new value is
            ' read back. If the service returns a SOAP fault, Invoke throws, the two assignments
            ' below never run, and the caller's strMessage keeps what it held before the call.
            Dim results() As Object = Me.Invoke("RTIMap", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intFirstTIme, bolIsNS, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array has one slot per ByRef parameter after the return value. Here that
            ' is index 0 for the DataTable and index 1 for strMessage, two slots in total for the
            ' ten arguments sent.
            strMessage = CType(results(1),String)
            ' CType on a Nothing slot yields Nothing, so callers must allow for a null table as
            ' well as an empty one.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RTIMap. strMessage is taken ByVal because no value can flow back
        ''' until the call ends. It is still sent in the request, in the same array position as in
        ''' the synchronous version.
        ''' </summary>
        Public Function BeginRTIMap(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intFirstTIme As Integer, ByVal bolIsNS As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIMap", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intFirstTIme, bolIsNS, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginRTIMap. EndInvoke blocks until the reply
        ''' arrives, and any fault raised during the call is thrown here rather than from Begin.
        ''' </summary>
        Public Function EndRTIMap(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The unpacking below must match RTIMap exactly, because both read the same reply
            ' layout: DataTable at 0, strMessage at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted query: the caller passes a record window, a filter string and
        ''' sort column/direction, and receives both the page of rows and the overall count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTITransactionsActual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTITransactionsActual(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Argument order here is lngRTIID before intStartRec and intEndRec, unlike the
            ' RTIRelated operations below, which send the record window first. Each array must
            ' follow its own method's declared order, not a shared template.
            Dim results() As Object = Me.Invoke("RTITransactionsActual", New Object() {strAccessCode, lngRTIID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef parameters give a three-slot reply: DataTable at 0, intTotalRecCount at 1,
            ' strMessage at 2. CType on an empty slot gives 0 for the count, so 0 does not by
            ' itself tell an empty result from a missing value.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here. Their values are still sent in request
        ''' positions 8 and 9, because the message layout is the same as the synchronous call.
        ''' </summary>
        Public Function BeginRTITransactionsActual(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTITransactionsActual", New Object() {strAccessCode, lngRTIID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count and message back into the caller's variables once the call started by
        ''' BeginRTITransactionsActual completes. Any fault from the call is thrown from EndInvoke.
        ''' </summary>
        Public Function EndRTITransactionsActual(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paged-query shape as RTITransactionsActual, but the parameter order is record
        ''' window, then lngRTIID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIRelatedShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIRelatedShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' For a window of intStartRec 1 to intEndRec 25, the array carries 1, 25 and then the
            ' id in positions 2, 3 and 4. Swapping these would silently send the id as a record
            ' bound.
            Dim results() As Object = Me.Invoke("RTIRelatedShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start. It must send the twelve values in the same order as
        ''' RTIRelatedShipments so the service sees an identical request.
        ''' </summary>
        Public Function BeginRTIRelatedShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIRelatedShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same three-slot unpacking as the synchronous version: table, total count, message.
        ''' </summary>
        Public Function EndRTIRelatedShipments(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Identical parameter layout to RTIRelatedShipments; only the operation name in the
        ''' attribute and the Invoke string differ. The two must stay equal, since Invoke looks the
        ''' operation up by that string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIRelatedMasterLabels", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIRelatedMasterLabels(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Reply holds the table, then intTotalRecCount, then strMessage, matching the ByRef
            ' order in the signature.
            Dim results() As Object = Me.Invoke("RTIRelatedMasterLabels", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' BeginInvoke finds the SOAP metadata by the operation name, which comes from the
        ''' attributed synchronous method. Renaming RTIRelatedMasterLabels or dropping its attribute
        ''' would break this call too.
        ''' </summary>
        Public Function BeginRTIRelatedMasterLabels(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIRelatedMasterLabels", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginRTIRelatedMasterLabels. Passing one from
        ''' another operation would unpack a reply with a different layout.
        ''' </summary>
        Public Function EndRTIRelatedMasterLabels(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another paged query with the window-first order: access code, start, end, id, filter,
        ''' sort column, sort direction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIRelatedSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIRelatedSKUs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The count and message ride along in the request at positions 7 and 8, before the
            ' three trailing context strings.
            Dim results() As Object = Me.Invoke("RTIRelatedSKUs", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart; the final two arguments are the completion callback and caller
        ''' state handed to BeginInvoke, not part of the SOAP message.
        ''' </summary>
        Public Function BeginRTIRelatedSKUs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIRelatedSKUs", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call completes if it has not already, then fills the count and message
        ''' as RTIRelatedSKUs does.
        ''' </summary>
        Public Function EndRTIRelatedSKUs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged alert query with the same twelve-parameter layout as the other RTIRelated
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIAlerts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIAlerts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A fault from the service surfaces as an exception here, leaving intTotalRecCount and
            ' strMessage unchanged for the caller.
            Dim results() As Object = Me.Invoke("RTIAlerts", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RTIAlerts; the callback, if given, runs when the reply is ready,
        ''' and EndRTIAlerts then reads it.
        ''' </summary>
        Public Function BeginRTIAlerts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIAlerts", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks slot 0 as the table, slot 1 as the count, slot 2 as the message.
        ''' </summary>
        Public Function EndRTIAlerts(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The widest query: besides the record window, filter and sort, it takes a status filter
        ''' id, a duration id, a start and end date passed as strings rather than Date values, and a
        ''' preferred location id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sixteen arguments are sent, but only two are ByRef, so the reply still has three
            ' slots. intTotalRecCount sits at request position 11, after lngPreferredLocationID.
            Dim results() As Object = Me.Invoke("ShipmentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The dates stay strings here as well, so their text is sent as given; any format the
        ''' service expects must be produced by the caller.
        ''' </summary>
        Public Function BeginShipmentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same table, count, message unpacking as the synchronous ShipmentGridView.
        ''' </summary>
        Public Function EndShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Single-record fetch by shipment id. It has no paging, so only strMessage comes back
        ''' ByRef alongside the table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentDetail(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments out, a two-slot reply back: the table at 0 and strMessage at 1.
            Dim results() As Object = Me.Invoke("ShipmentDetail", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start; strMessage is ByVal and only its outgoing value is sent.
        ''' </summary>
        Public Function BeginShipmentDetail(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentDetail", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and writes the message into the caller's variable after the call begun
        ''' by BeginShipmentDetail ends.
        ''' </summary>
        Public Function EndShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sub with two ByRef parameters: the caller's lngShipmentID is sent in and replaced by the
        ''' value the service returns, so the same variable carries both the id sent and the one
        ''' received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentSave(ByVal strAccessCode As String, ByRef lngShipmentID As Long, ByVal strShipDate As String, ByVal lngShipFromID As Long, ByVal lngShipToID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' With no return value, the reply array starts directly with the ByRef values.
            Dim results() As Object = Me.Invoke("ShipmentSave", New Object() {strAccessCode, lngShipmentID, strShipDate, lngShipFromID, lngShipToID, strNotes, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 is the shipment id here, not a table as in the functions above, because a
            ' Sub has no return slot. A service-side fault throws before this line, so the
            ' caller's id is left as it was.
            lngShipmentID = CType(results(0),Long)
            ' The message is at index 1: the ByRef parameters come back in declaration order,
            ' lngShipmentID before strMessage.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngShipmentID is ByVal in the async start; the updated id is only available from
        ''' EndShipmentSave.
        ''' </summary>
        Public Function BeginShipmentSave(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strShipDate As String, ByVal lngShipFromID As Long, ByVal lngShipToID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentSave", New Object() {strAccessCode, lngShipmentID, strShipDate, lngShipFromID, lngShipToID, strNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A Sub like ShipmentSave. It reads slot 0 into lngShipmentID and slot 1 into strMessage,
        ''' and the caller must supply variables for both.
        ''' </summary>
        Public Sub EndShipmentSave(ByVal asyncResult As System.IAsyncResult, ByRef lngShipmentID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngShipmentID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Fetches the SKU rows for one shipment id, with the same six-argument layout and two-slot
        ''' reply as ShipmentDetail.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentSKUList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the operation name differs from the ShipmentDetail request; the argument order
            ' is identical.
            Dim results() As Object = Me.Invoke("ShipmentSKUList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ShipmentSKUList; pair it with EndShipmentSKUList.
        ''' </summary>
        Public Function BeginShipmentSKUList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentSKUList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks table and message from the call started by BeginShipmentSKUList.
        ''' </summary>
        Public Function EndShipmentSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a string strFrom plus a trailer shipment id and a ship-to id, and returns a table
        ''' with a ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsSKUList(ByVal strAccessCode As String, ByVal strFrom As String, ByVal lngTrailerShipmentID As Long, ByVal lngShipToID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strFrom goes in position 1, between the access code and the two ids, so the id
            ' arguments start one slot later than in WaveLogisticsPickSKUList.
            Dim results() As Object = Me.Invoke("WaveLogisticsSKUList", New Object() {strAccessCode, strFrom, lngTrailerShipmentID, lngShipToID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start; the array must match WaveLogisticsSKUList position for position.
        ''' </summary>
        Public Function BeginWaveLogisticsSKUList(ByVal strAccessCode As String, ByVal strFrom As String, ByVal lngTrailerShipmentID As Long, ByVal lngShipToID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsSKUList", New Object() {strAccessCode, strFrom, lngTrailerShipmentID, lngShipToID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same two-slot unpacking: table at 0, message at 1.
        ''' </summary>
        Public Function EndWaveLogisticsSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same ids as WaveLogisticsSKUList but without strFrom, so the request has seven values
        ''' instead of eight.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveLogisticsPickSKUList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveLogisticsPickSKUList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal lngShipToID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The reply layout is unaffected by the missing strFrom, because only the return value
            ' and the single ByRef parameter come back.
            Dim results() As Object = Me.Invoke("WaveLogisticsPickSKUList", New Object() {strAccessCode, lngTrailerShipmentID, lngShipToID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of WaveLogisticsPickSKUList.
        ''' </summary>
        Public Function BeginWaveLogisticsPickSKUList(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal lngShipToID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveLogisticsPickSKUList", New Object() {strAccessCode, lngTrailerShipmentID, lngShipToID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginWaveLogisticsPickSKUList; the reply is unpacked
        ''' into the table and message.
        ''' </summary>
        Public Function EndWaveLogisticsPickSKUList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Delete by shipment id. Its only output is the ByRef message, and it has no Begin/End
        ''' pair, so it can only be called synchronously.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipmentDelete(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The caller learns the outcome through strMessage or through an exception thrown by
            ' Invoke on a fault.
            Dim results() As Object = Me.Invoke("ShipmentDelete", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub with one ByRef parameter, the reply has a single slot, so the message is at
            ' index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

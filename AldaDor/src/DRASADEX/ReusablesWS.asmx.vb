' Wraps a remote SOAP web service in a .NET client class. Each operation is reached through a
' synchronous method marked with a SOAP document attribute, and most also have a Begin/End pair
' for asynchronous use. Every call packs its arguments into an object array in parameter order and
' passes it to the inherited Invoke or BeginInvoke, which serialize it as literal, wrapped XML.
' The reply comes back as an object array: a function's return value sits first and the ByRef
' parameters follow in declaration order, and each method copies those slots back into its ByRef
' arguments. An asynchronous result is only available after the matching End method is called with
' the IAsyncResult its Begin method returned.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols


Namespace DRASADEX
Partial Public Class ReusablesWS
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol


    ''' <summary>
    ''' Starts the operation without blocking the caller. The sixteen values are sent in the same
    ''' order as the operation's parameters, so reordering them here would put values under the
    ''' wrong XML element names. The callback runs when the reply arrives, and asyncState comes back
    ''' through the returned IAsyncResult.
    ''' </summary>
    Public Function BeginRRPAddedCMCTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngTrailerID As Long, ByVal strMRPTrailerIDs As String, ByVal lngWarehouseID As Long, ByVal strTrailerName As String, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' strMessage is taken by value because the request only needs its current text. The
        ' reply's copy is read later in EndRRPAddedCMCTrailerLoads.
        Return Me.BeginInvoke("RRPAddedCMCTrailerLoads", New Object() {strAccessCode, lngMRPID, lngTrailerID, strMRPTrailerIDs, lngWarehouseID, strTrailerName, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Completes a call started by BeginRRPAddedCMCTrailerLoads and waits for the reply if it has
    ''' not arrived yet. A fault raised by the service is thrown here, not from the Begin call.
    ''' </summary>
    Public Sub EndRRPAddedCMCTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' EndInvoke returns the same reply array that the synchronous Invoke would have produced
        ' for this operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The operation has no return value, so slot 0 holds the first and only out value, the
        ' message. If the reply carries a nil value, CType yields Nothing.
        strMessage = CType(results(0), String)
    End Sub


    ''' <summary>
    ''' The attribute ties the method to its SOAP action and namespaces and selects literal, wrapped
    ''' document style: the arguments become child elements of one element named after the
    ''' operation. Invoke finds this metadata through the method-name string, so the string and the
    ''' method name must stay in step.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPGroupFullTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub RRPGroupFullTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strTrailerName As String, ByVal lngSequence As Long, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        ' Blocks the calling thread until the service answers or the inherited timeout expires. A
        ' SOAP fault or transport error is thrown from Invoke, and strMessage then keeps the value
        ' the caller passed in because the next line never runs.
        Dim results() As Object = Me.Invoke("RRPGroupFullTrailerLoads", New Object() {strAccessCode, lngMRPID, lngWarehouseID, lngLocationID, strTrailerName, lngSequence, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername})
        ' strMessage is an in/out parameter: its incoming value travels in the request above, and
        ' the text the service sends back replaces it here.
        strMessage = CType(results(0), String)
    End Sub

    ''' <summary>
    ''' Takes the same sixteen values in the same order as RRPGroupFullTrailerLoads, but every
    ''' parameter is ByVal because nothing can be written back until EndRRPGroupFullTrailerLoads
    ''' runs.
    ''' </summary>
    Public Function BeginRRPGroupFullTrailerLoads(ByVal strAccessCode As String, ByVal lngMRPID As Long, ByVal lngWarehouseID As Long, ByVal lngLocationID As Long, ByVal strTrailerName As String, ByVal lngSequence As Long, ByVal dblLoadVolume As Double, ByVal lngLoadQuantity As Long, ByVal dblNetWeight As Double, ByVal dblVolumeUtil As Double, ByVal dblLinearFeet As Double, ByVal strReportLink As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPGroupFullTrailerLoads", New Object() {strAccessCode, lngMRPID, lngWarehouseID, lngLocationID, strTrailerName, lngSequence, dblLoadVolume, lngLoadQuantity, dblNetWeight, dblVolumeUtil, dblLinearFeet, strReportLink, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
    End Function


    Public Sub EndRRPGroupFullTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        ' Ending the call collects the reply, or the exception for a failed call, which a caller
        ' that only supplied a callback would otherwise never see.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The slot is 0 for the same reason as in the synchronous form: with no return value, the
        ' message is the first item of the reply array.
        strMessage = CType(results(0), String)
    End Sub


    ''' <summary>
    ''' This operation has a return value, which shifts the out parameters by one slot: the DataSet
    ''' is element 0 and strMessage is element 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPCombineTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPCombineTrailerLoads(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
        ' Five values go out, in declaration order: access code, message, module name, page name,
        ' user name.
        Dim results() As Object = Me.Invoke("RRPCombineTrailerLoads", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
        ' The message is copied before the Return so the caller's variable is updated on success.
        ' Swapping this index with the one on the next line would make both casts throw
        ' InvalidCastException.
        strMessage = CType(results(1), String)
        ' The DataSet is rebuilt from the XML in the reply. A nil result gives Nothing, so callers
        ' must check for it before reading tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The message is sent by value here, and its returned text is only available through
    ''' EndRRPCombineTrailerLoads.
    ''' </summary>
    Public Function BeginRRPCombineTrailerLoads(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPCombineTrailerLoads", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Uses the same slot layout as RRPCombineTrailerLoads: the message from slot 1 and the DataSet
    ''' from slot 0.
    ''' </summary>
    Public Function EndRRPCombineTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataSet)
    End Function


    ''' <summary>
    ''' This operation returns nothing, so the reply array holds only strMessage, at index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPReceiveDataFromLogiFlow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub RRPReceiveDataFromLogiFlow(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        ' Blocks until the reply arrives. The message sent is the caller's current value, and the
        ' service's answer overwrites it on the next line.
        Dim results() As Object = Me.Invoke("RRPReceiveDataFromLogiFlow", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
        strMessage = CType(results(0), String)
    End Sub

    ''' <summary>
    ''' Takes the same five values as the synchronous method, with strMessage by value since it is
    ''' only sent at this stage.
    ''' </summary>
    Public Function BeginRRPReceiveDataFromLogiFlow(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPReceiveDataFromLogiFlow", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Copies the returned message into the caller's variable after the asynchronous call has
    ''' finished.
    ''' </summary>
    Public Sub EndRRPReceiveDataFromLogiFlow(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(0), String)
    End Sub


    ''' <summary>
    ''' Paged list operation with two ByRef parameters, TotalRecordCount and strMessage. The reply
    ''' array therefore has three slots: the table, then the count, then the message, following
    ''' declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPCombineTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPCombineTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
        ' TotalRecordCount is sent as well as received, so its incoming value reaches the service.
        ' StartRec, EndRec and the two IDs pass through unchanged, and no range check happens on
        ' this side.
        Dim results() As Object = Me.Invoke("RRPCombineTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
        ' The count comes back boxed as an Integer and CType unboxes it. A Nothing slot would
        ' become 0.
        TotalRecordCount = CType(results(1), Integer)
        ' The message is taken from slot 2 because TotalRecordCount is declared before it.
        strMessage = CType(results(2), String)
        ' The table is returned only after both ByRef values are set. A cast failure on an earlier
        ' line leaves the caller without a table and with partly updated arguments.
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' TotalRecordCount is ByVal in the Begin form because only its outgoing value matters until
    ''' EndRRPCombineTrailersList copies the reply.
    ''' </summary>
    Public Function BeginRRPCombineTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPCombineTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Returns the count and message through ByRef parameters alongside the DataTable, using the
    ''' same slot layout as the synchronous method.
    ''' </summary>
    Public Function EndRRPCombineTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        TotalRecordCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Same signature and reply layout as RRPCombineTrailersList; only the operation name differs.
    ''' For example, a reply of {table, 120, "msg"} sets TotalRecordCount to 120 and strMessage to
    ''' "msg", then returns the table.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPAddTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
        ' The eleven arguments keep the declared order, with the two ByRef values at positions 6
        ' and 11 of the request.
        Dim results() As Object = Me.Invoke("RRPAddTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
        ' The service's count replaces whatever the caller passed in.
        TotalRecordCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Matches the synchronous argument order, so the same operation metadata serializes both
    ''' forms.
    ''' </summary>
    Public Function BeginRRPAddTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPAddTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Reads slots 1 and 2 exactly as RRPAddTrailersList does.
    ''' </summary>
    Public Function EndRRPAddTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        TotalRecordCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' A third list operation with the same paging parameters and the same three-slot reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddCMCTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPAddCMCTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
        ' The request layout is identical to the other two list calls, so a shared caller could
        ' switch between them by operation alone.
        Dim results() As Object = Me.Invoke("RRPAddCMCTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
        TotalRecordCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Starts the list call asynchronously. The count and message are sent by value.
    ''' </summary>
    Public Function BeginRRPAddCMCTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPAddCMCTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Collects the table and copies the count and message into the caller's variables.
    ''' </summary>
    Public Function EndRRPAddCMCTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        TotalRecordCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Grid query that sends filter and sort text as plain strings. intTotalRecCount and strMessage
    ''' are declared one after the other, so they fill reply slots 1 and 2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPSuggesteGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPSuggesteGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' filterDynamic, sortcolumn and sortdir are forwarded verbatim with no parsing here, so
        ' their format is whatever the service accepts.
        Dim results() As Object = Me.Invoke("RRPSuggesteGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        ' The total row count is returned separately from the table, so the table can hold just
        ' the requested page.
        intTotalRecCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Takes the same arguments as RRPSuggesteGridView, in the same order, with the two output
    ''' values taken by value.
    ''' </summary>
    Public Function BeginRRPSuggesteGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPSuggesteGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Copies the count and message from the reply before returning the table, as the synchronous
    ''' form does.
    ''' </summary>
    Public Function EndRRPSuggesteGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        intTotalRecCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function


    ''' <summary>
    ''' Grid query for accepted rows, with parameters and reply layout identical to
    ''' RRPSuggesteGridView.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAcceptedGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPAcceptedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' Changing the order of the filter and sort arguments here would swap their XML elements
        ' without any compile-time error, since the array is typed Object.
        Dim results() As Object = Me.Invoke("RRPAcceptedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        intTotalRecCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Starts RRPAcceptedGridView asynchronously with its argument order unchanged.
    ''' </summary>
    Public Function BeginRRPAcceptedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPAcceptedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Same slot reads as the synchronous accepted-grid call.
    ''' </summary>
    Public Function EndRRPAcceptedGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        intTotalRecCount = CType(results(1), Integer)
        strMessage = CType(results(2), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' UserName and strUserName are both sent as separate elements, so they may carry different
    ''' values. The reply holds the DataTable in slot 0 and strMessage in slot 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerCombine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function TrailerCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal MRPID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' MRPID is an Integer here, while RRPGroupFullTrailerLoads passes lngMRPID as a Long, and
        ' each XML type follows its own declaration. newshipments is sent as a single string.
        Dim results() As Object = Me.Invoke("TrailerCombine", New Object() {strAccessCode, newshipments, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName})
        ' Only one ByRef parameter exists, so the message sits directly after the return value.
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Takes the same eight values by value. The callback and state are passed only to BeginInvoke.
    ''' </summary>
    Public Function BeginTrailerCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal MRPID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("TrailerCombine", New Object() {strAccessCode, newshipments, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Returns the combined table and copies the message, following the synchronous layout.
    ''' </summary>
    Public Function EndTrailerCombine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' trailerid and MRPID are both Integers and are sent in that order, ahead of the user and
    ''' message fields.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddToTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPAddToTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' Blocks for the reply. A fault prevents the message from being copied back.
        Dim results() As Object = Me.Invoke("RRPAddToTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName})
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Starts RRPAddToTrailer asynchronously with an identical argument order.
    ''' </summary>
    Public Function BeginRRPAddToTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPAddToTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Collects the table and message from the asynchronous call.
    ''' </summary>
    Public Function EndRRPAddToTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Same arguments and reply layout as RRPAddToTrailer; only the operation name differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddToCMCTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RRPAddToCMCTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' Like the other calls, this relies on the reply array order rather than on element names.
        Dim results() As Object = Me.Invoke("RRPAddToCMCTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName})
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Starts RRPAddToCMCTrailer asynchronously.
    ''' </summary>
    Public Function BeginRRPAddToCMCTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPAddToCMCTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Reads the message from slot 1 and the table from slot 0.
    ''' </summary>
    Public Function EndRRPAddToCMCTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1), String)
        Return CType(results(0), System.Data.DataTable)
    End Function

    ''' <summary>
    ''' Acts on a whole MRPID with no return value, so the reply array carries only the message, at
    ''' index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPApproveSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub RRPApproveSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' intMRPID is sent as an Integer. Any outcome text comes back in strMessage rather than as
        ' a return value.
        Dim results() As Object = Me.Invoke("RRPApproveSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
        strMessage = CType(results(0), String)
    End Sub

    ''' <summary>
    ''' Starts the approval without blocking. The message is sent by value.
    ''' </summary>
    Public Function BeginRRPApproveSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RRPApproveSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function


    ''' <summary>
    ''' Waits for the approval to finish and copies the returned message.
    ''' </summary>
    Public Sub EndRRPApproveSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(0), String)
    End Sub

    ''' <summary>
    ''' Takes arguments identical to RRPApproveSuggested; the operation name alone tells the service
    ''' which action to take.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPRejectSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub RRPRejectSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' Blocks until the reply arrives, then the message in slot 0 replaces the caller's value.
        Dim results() As Object = Me.Invoke("RRPRejectSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
        strMessage = CType(results(0), String)
    End Sub

End Class
End Namespace

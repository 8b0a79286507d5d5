' Sends SOAP requests to remote web methods and turns each reply into a DataSet, a DataTable or
' only a status message. Every operation comes as three members: a blocking call through Invoke,
' and a Begin/End pair in which Begin starts the same request through BeginInvoke and End collects
' the reply through EndInvoke using the IAsyncResult that Begin returned. All three read the reply
' array the same way: the web method's return value comes first, then each ByRef parameter in the
' order it is declared. The ByRef strMessage is sent with whatever value the caller holds, and on
' success it is overwritten with the server's value, so callers read status text from it after
' every call. The endpoint, timeout and credentials come from the SoapHttpClientProtocol base
' instance, which every method here shares.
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
        ''' The attribute sets the SOAPAction header and the request and response namespaces. With
        ''' Literal use and Wrapped style, the arguments travel as child elements of one element
        ''' named after the method. Renaming a parameter here therefore changes the XML that the
        ''' server must accept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAWSDashboardTransactionUserPageViewCounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAWSDashboardTransactionUserPageViewCounts(ByVal strAccessCode As String, ByVal fromDays As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The array follows the signature order exactly, and includes strMessage even though
            ' it is ByRef, because the server receives it as input too. Invoke blocks until the
            ' reply arrives. If it throws a SoapException or WebException instead, the next line
            ' never runs and strMessage keeps the caller's value.
            Dim results() As Object = Me.Invoke("GetAWSDashboardTransactionUserPageViewCounts", New Object() {strAccessCode, fromDays, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 holds the return value, so strMessage, the only ByRef parameter, comes back
            ' at index 1. For example, a reply of {dataset, "done"} leaves strMessage as "done".
            strMessage = CType(results(1),String)
            ' CType turns a Nothing element into Nothing, so an empty result returns Nothing
            ' without an error. A DataTable or any other type in that slot raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because this call only builds and sends the request. The
        ''' server's message becomes readable only through
        ''' EndGetAWSDashboardTransactionUserPageViewCounts, which needs the IAsyncResult this
        ''' method returns.
        ''' </summary>
        Public Function BeginGetAWSDashboardTransactionUserPageViewCounts(ByVal strAccessCode As String, ByVal fromDays As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback fires when the request completes, and asyncState comes back as the
            ' IAsyncResult's AsyncState, so the callback can find its context.
            Return Me.BeginInvoke("GetAWSDashboardTransactionUserPageViewCounts", New Object() {strAccessCode, fromDays, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is read with the same layout as the blocking version, so the two must be
        ''' changed together whenever the server's return type or ByRef parameters change.
        ''' </summary>
        Public Function EndGetAWSDashboardTransactionUserPageViewCounts(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' EndInvoke waits if the request is still running, and rethrows any failure from it.
            ' Errors from the asynchronous path therefore surface here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This action follows the same pattern as the dashboard count call, but has two extra
        ''' string inputs where that call has fromDays. Request order is access code, chart type,
        ''' dashboard type, message, module, page, user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CMCDashboardWithChartValue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CMCDashboardWithChartValue(ByVal strAccessCode As String, ByVal strChartType As String, ByVal strDashBoardType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' The request carries strChartType and strDashBoardType ahead of strMessage. Only the
            ' position in this array matters for Invoke; element names come from the method
            ' signature.
            Dim results() As Object = Me.Invoke("CMCDashboardWithChartValue", New Object() {strAccessCode, strChartType, strDashBoardType, strMessage, strModuleName, strPageName, strUsername})
            ' The reply has the shape {DataSet, message}, so the message is read from index 1,
            ' exactly as in the other DataSet-returning calls.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous start sends the same seven values in the same order. Any reordering
        ''' here must match the blocking call and the server.
        ''' </summary>
        Public Function BeginCMCDashboardWithChartValue(ByVal strAccessCode As String, ByVal strChartType As String, ByVal strDashBoardType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CMCDashboardWithChartValue", New Object() {strAccessCode, strChartType, strDashBoardType, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 1 holds the message and index 0 the DataSet, as in the blocking
        ''' CMCDashboardWithChartValue.
        ''' </summary>
        Public Function EndCMCDashboardWithChartValue(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This call returns a DataTable instead of a DataSet and takes no inputs beyond access
        ''' code, message, module, page and user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryDashboard", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryDashboard(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("InventoryDashboard", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            ' The cast expects a DataTable. If the server's result deserializes as a DataSet, this
            ' line throws InvalidCastException, while a Nothing result comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginInventoryDashboard(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryDashboard", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInventoryDashboard unpacks the reply into a DataTable plus the message at index 1,
        ''' mirroring the blocking call.
        ''' </summary>
        Public Function EndInventoryDashboard(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' CMCDashboardSKUReceivedHistory shares InventoryDashboard's exact parameter list and
        ''' return type, so the two differ only in the action and element name sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CMCDashboardSKUReceivedHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CMCDashboardSKUReceivedHistory(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CMCDashboardSKUReceivedHistory", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            ' The element at index 0 is cast to a DataTable, with the same Nothing and
            ' InvalidCastException behaviour as in InventoryDashboard.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginCMCDashboardSKUReceivedHistory(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CMCDashboardSKUReceivedHistory", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndCMCDashboardSKUReceivedHistory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Integer argument travels second, between the access code and the message. Changing
        ''' its type to Long would change the XML schema type the server sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTVRemoteDetailsByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTVRemoteDetailsByID(ByVal strAccessCode As String, ByVal intTVRemoteDetailsByID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' intTVRemoteDetailsByID is sent by value and never read back. Only strMessage and the
            ' table come out of the reply.
            Dim results() As Object = Me.Invoke("GetTVRemoteDetailsByID", New Object() {strAccessCode, intTVRemoteDetailsByID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetTVRemoteDetailsByID(ByVal strAccessCode As String, ByVal intTVRemoteDetailsByID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTVRemoteDetailsByID", New Object() {strAccessCode, intTVRemoteDetailsByID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndGetTVRemoteDetailsByID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' TVRemoteDetail takes the same parameters as GetTVRemoteDetailsByID, including the
        ''' parameter named intTVRemoteDetailsByID, but names a different action. Any difference in
        ''' result comes from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TVRemoteDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TVRemoteDetail(ByVal strAccessCode As String, ByVal intTVRemoteDetailsByID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TVRemoteDetail", New Object() {strAccessCode, intTVRemoteDetailsByID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTVRemoteDetail(ByVal strAccessCode As String, ByVal intTVRemoteDetailsByID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TVRemoteDetail", New Object() {strAccessCode, intTVRemoteDetailsByID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The unpacking is identical to EndGetTVRemoteDetailsByID: table at index 0, message at
        ''' index 1.
        ''' </summary>
        Public Function EndTVRemoteDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the reply carries no return value and the array holds only the ByRef
        ''' parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveTVRemoteDetailsByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveTVRemoteDetailsByID(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strURLKey As String, ByVal strURLValue As String, ByVal boolIsRefreshURL As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("SaveTVRemoteDetailsByID", New Object() {strAccessCode, intTVRemoteID, strURLKey, strURLValue, boolIsRefreshURL, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, strMessage is the first and only element, at index 0. Copying
            ' a Function's results(1) pattern here would index past the end of the array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Boolean and both URL strings are sent in their declared order. strMessage is ByVal
        ''' because its returned value is read only in EndSaveTVRemoteDetailsByID.
        ''' </summary>
        Public Function BeginSaveTVRemoteDetailsByID(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strURLKey As String, ByVal strURLValue As String, ByVal boolIsRefreshURL As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveTVRemoteDetailsByID", New Object() {strAccessCode, intTVRemoteID, strURLKey, strURLValue, boolIsRefreshURL, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndSaveTVRemoteDetailsByID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Like the blocking Sub, the asynchronous end reads the message from index 0 because
            ' there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This call has two ByRef parameters, intTotalRecCount and strMessage, which come back in
        ''' that order after the table. The paging bounds, filter and sort values go to the server
        ''' as given, with no checks here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TVRemoteGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TVRemoteGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent as input as well as read back, because Invoke transmits
            ' every parameter in the array.
            Dim results() As Object = Me.Invoke("TVRemoteGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is {table, count, message}. For example, {table, 42, "done"} sets
            ' intTotalRecCount to 42 and strMessage to "done". A Nothing count becomes 0 through
            ' CType.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned last, after both ByRef values have been assigned. A cast
            ' failure here therefore still leaves the count and message updated.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here because their returned values are
        ''' available only after EndTVRemoteGridView.
        ''' </summary>
        Public Function BeginTVRemoteGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TVRemoteGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndTVRemoteGridView declares both ByRef parameters in the same order the reply holds
        ''' them: count at index 1, message at index 2.
        ''' </summary>
        Public Function EndTVRemoteGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' SaveTVRemoteDetails differs from SaveTVRemoteDetailsByID by one extra string,
        ''' strRefreshInterval, sent between boolIsRefreshURL and strMessage. Passing the interval
        ''' as a string leaves any parsing to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveTVRemoteDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveTVRemoteDetails(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strURLKey As String, ByVal strURLValue As String, ByVal boolIsRefreshURL As Boolean, ByVal strRefreshInterval As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("SaveTVRemoteDetails", New Object() {strAccessCode, intTVRemoteID, strURLKey, strURLValue, boolIsRefreshURL, strRefreshInterval, strMessage, strModuleName, strPageName, strUsername})
            ' As with the other Subs, the message is the sole reply element, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSaveTVRemoteDetails(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strURLKey As String, ByVal strURLValue As String, ByVal boolIsRefreshURL As Boolean, ByVal strRefreshInterval As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveTVRemoteDetails", New Object() {strAccessCode, intTVRemoteID, strURLKey, strURLValue, boolIsRefreshURL, strRefreshInterval, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndSaveTVRemoteDetails reads the message from index 0 and returns nothing else, so
        ''' success or failure text is all the caller gets.
        ''' </summary>
        Public Sub EndSaveTVRemoteDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The delete request also carries strTVRemoteColumn after the id. The server decides how
        ''' both are used, and this method only relays the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTVRemoteDetailsByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteTVRemoteDetailsByID(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strTVRemoteColumn As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("DeleteTVRemoteDetailsByID", New Object() {strAccessCode, intTVRemoteID, strTVRemoteColumn, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is read from index 0 because the Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginDeleteTVRemoteDetailsByID(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strTVRemoteColumn As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteTVRemoteDetailsByID", New Object() {strAccessCode, intTVRemoteID, strTVRemoteColumn, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndDeleteTVRemoteDetailsByID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' DeleteTVRemoteDetails sends only the id with the usual access, message, module, page and
        ''' user values, unlike DeleteTVRemoteDetailsByID, which also sends a column string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTVRemoteDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteTVRemoteDetails(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("DeleteTVRemoteDetails", New Object() {strAccessCode, intTVRemoteID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginDeleteTVRemoteDetails(ByVal strAccessCode As String, ByVal intTVRemoteID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteTVRemoteDetails", New Object() {strAccessCode, intTVRemoteID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndDeleteTVRemoteDetails reads index 0 only, matching the blocking
        ''' DeleteTVRemoteDetails.
        ''' </summary>
        Public Sub EndDeleteTVRemoteDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' GetTrailerList returns a DataSet and takes no inputs beyond the common five. Its message
        ''' arrives at index 1, behind the DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTrailerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTrailerList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetTrailerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetTrailerList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTrailerList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndGetTrailerList uses the same layout as the blocking call: DataSet at index 0, message
        ''' at index 1.
        ''' </summary>
        Public Function EndGetTrailerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The three Long ids are sent as 64-bit values, and the call returns no data. The caller
        ''' learns the outcome only through strMessage or an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQCalculateInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPDBQCalculateInventory(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngSupplyID As Long, ByVal lngDemandID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("RRPDBQCalculateInventory", New Object() {strAccessCode, lngWarehouseID, lngSupplyID, lngDemandID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginRRPDBQCalculateInventory(ByVal strAccessCode As String, ByVal lngWarehouseID As Long, ByVal lngSupplyID As Long, ByVal lngDemandID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same ids are sent asynchronously in the same order: warehouse, supply, demand.
            Return Me.BeginInvoke("RRPDBQCalculateInventory", New Object() {strAccessCode, lngWarehouseID, lngSupplyID, lngDemandID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndRRPDBQCalculateInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 again holds the message, because the Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This grid call has the same shape as TVRemoteGridView: paging bounds, a filter string
        ''' and sort settings in, then a table, a total count and a message out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPDBQInventoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPDBQInventoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("RRPDBQInventoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is read before the message because ByRef values follow declaration order,
            ' and intTotalRecCount is declared ahead of strMessage.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Index 0 is cast to a DataTable after the count and message have been copied out.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginRRPDBQInventoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The total count and message are sent by value here. Their server values come back
            ' only through EndRRPDBQInventoryGridView.
            Return Me.BeginInvoke("RRPDBQInventoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndRRPDBQInventoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout is {table, count, message}, as in EndTVRemoteGridView. A Nothing count
            ' becomes 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable is returned last, so any cast error occurs after both ByRef parameters
            ' are already set.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
End Namespace

' Client-side SOAP calls to a remote service for loops, loop locations and tests, each offered as
' a blocking method and, for asynchronous use, a Begin method with an End counterpart. A blocking
' method packs its arguments, in signature order, into an object array and passes it to the
' inherited Invoke along with its own method name. It then copies the response values into its
' ByRef arguments and returns the first value. Begin methods send the same array through
' BeginInvoke and return an IAsyncResult, which an End method later consumes to unpack the
' response the same way. Because Option Strict is Off, the CType conversions from Object are only
' checked at run time, so a response of an unexpected type raises InvalidCastException when the
' call is made rather than failing the build.
Option Strict Off
Option Explicit On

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
        ''' Sends LoopsDelete as a document-literal, wrapped SOAP request: the arguments become
        ''' child elements of one element named after the operation, and the attribute's action
        ''' string is sent as the SOAPAction header. Being a Sub, it gets nothing back except the
        ''' service's text in strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Invoke finds this method's SOAP metadata by the name string, so that string must
            ' stay identical to the method name. The array must follow the parameter order,
            ' because values are matched to parameters by position. strMessage is sent with its
            ' current value as well as being read back. If the service returns a fault, Invoke
            ' throws and the next line never runs, so strMessage keeps the value the caller passed
            ' in.
            Dim results() As Object = Me.Invoke("LoopsDelete", New Object() {strAccessCode, LoopId, strUserName, strMessage, strModuleName, strPageName})
            ' With no return value, the response array holds only the ByRef outputs, so the
            ' message sits at index 0; an absent element converts to Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is ByVal here because an updated
        ''' value can only come back through EndLoopsDelete. The callback runs when the call
        ''' completes, and asyncState comes back as the AsyncState of the returned IAsyncResult.
        ''' </summary>
        Public Function BeginLoopsDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsDelete", New Object() {strAccessCode, LoopId, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginLoopsDelete to finish and unpacks it like the
        ''' blocking form; asyncResult must be the object that Begin call returned. A service fault
        ''' surfaces as an exception here, not at Begin time.
        ''' </summary>
        Public Sub EndLoopsDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends LoopsLocationDelete with three Long ids. The user name comes last here, whereas
        ''' LoopsDelete takes it right after the id, so the argument order differs between similar
        ''' calls and must be checked at each call site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsLocationDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal LocationId As Long, ByVal NonLinearLoopID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is fifth in the request but first in the response, because unpacking
            ' depends only on the order of ByRef parameters, not on their position among the
            ' inputs.
            Dim results() As Object = Me.Invoke("LoopsLocationDelete", New Object() {strAccessCode, LoopId, LocationId, NonLinearLoopID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of LoopsLocationDelete; it takes the same eight values in the same
        ''' order, followed by the callback and state.
        ''' </summary>
        Public Function BeginLoopsLocationDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal LocationId As Long, ByVal NonLinearLoopID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsLocationDelete", New Object() {strAccessCode, LoopId, LocationId, NonLinearLoopID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The only output is the message, at index 0, as in the blocking form.
        ''' </summary>
        Public Sub EndLoopsLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends LoopsLocationChangeOrder with two id/position pairs typed Integer, while the
        ''' delete calls use Long ids. For currId=7, currPos=2, inplaceId=9, inplacePos=3, those
        ''' four numbers are sent unchanged, and any reordering happens on the service; only
        ''' strMessage comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsLocationChangeOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsLocationChangeOrder(ByVal strAccessCode As String, ByVal currId As Integer, ByVal currPos As Integer, ByVal inplaceId As Integer, ByVal inplacePos As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("LoopsLocationChangeOrder", New Object() {strAccessCode, currId, currPos, inplaceId, inplacePos, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; the four Integer values keep the same positions in the array as in
        ''' the blocking call.
        ''' </summary>
        Public Function BeginLoopsLocationChangeOrder(ByVal strAccessCode As String, ByVal currId As Integer, ByVal currPos As Integer, ByVal inplaceId As Integer, ByVal inplacePos As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsLocationChangeOrder", New Object() {strAccessCode, currId, currPos, inplaceId, inplacePos, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the completed reorder call; strMessage is read from index 0 because there is no
        ''' return value.
        ''' </summary>
        Public Sub EndLoopsLocationChangeOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Requests a DataTable for the given LoopType. For a Function, index 0 of the response is
        ''' the return value and the ByRef outputs follow, so a response of {table, "OK"} sets
        ''' strMessage to "OK" and returns table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsListByLoopType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsListByLoopType(ByVal strAccessCode As String, ByVal LoopType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LoopsListByLoopType", New Object() {strAccessCode, LoopType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' If the service sends no table, CType(Nothing, DataTable) yields Nothing, so callers
            ' must handle a Nothing result as well as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of LoopsListByLoopType; the table and message are only available from
        ''' EndLoopsListByLoopType.
        ''' </summary>
        Public Function BeginLoopsListByLoopType(ByVal strAccessCode As String, ByVal LoopType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsListByLoopType", New Object() {strAccessCode, LoopType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same layout as the blocking call: table at index 0, message at index 1.
        ''' </summary>
        Public Function EndLoopsListByLoopType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted DataTable request with two ByRef outputs. intStartRec,
        ''' intEndRec, filterDynamic, sortcolumn and sortdir are passed through unchanged, so the
        ''' service alone interprets them. The caller's current intTotalRecCount is sent too, then
        ''' replaced by the service's value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TestGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The ByRef outputs follow the return value in signature order, so the count is at
            ' index 1 and the message at index 2. A response of {table, 250, ""} sets
            ' intTotalRecCount to 250. An absent count converts to 0 rather than failing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; intTotalRecCount and strMessage are ByVal here, and their results
        ''' arrive only through EndTestGridView.
        ''' </summary>
        Public Function BeginTestGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs both ByRef outputs because the response carries the count and the message in
        ''' addition to the table.
        ''' </summary>
        Public Function EndTestGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a whole DataSet, which can hold several tables, for one Long test id; the
        ''' message is at index 1 of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("TestDetail", New Object() {strAccessCode, lngTestID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of TestDetail; same argument order, then the callback and state.
        ''' </summary>
        Public Function BeginTestDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestDetail", New Object() {strAccessCode, lngTestID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 is the DataSet and index 1 the message, matching the blocking form.
        ''' </summary>
        Public Function EndTestDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Like TestDetail but also sends strSessionIDs as a single string. Its format is not
        ''' checked here, so whatever the caller builds is sent as-is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestPrintDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestPrintDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strSessionIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("TestPrintDetail", New Object() {strAccessCode, lngTestID, strSessionIDs, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; strSessionIDs stays in third position, as in the blocking call.
        ''' </summary>
        Public Function BeginTestPrintDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strSessionIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestPrintDetail", New Object() {strAccessCode, lngTestID, strSessionIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the DataSet and the message exactly as TestPrintDetail does.
        ''' </summary>
        Public Function EndTestPrintDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged transaction list for one session and test, with the same output layout as
        ''' TestGridView: table at 0, total count at 1, message at 2. The paging bounds are named
        ''' startRec and endRec here but are passed through the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestTransactionsBySession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestTransactionsBySession(ByVal strAccessCode As String, ByVal intSessionID As Integer, ByVal lngTestID As Long, ByVal startRec As Integer, ByVal endRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TestTransactionsBySession", New Object() {strAccessCode, intSessionID, lngTestID, startRec, endRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; the thirteen request values keep the blocking method's order, with
        ''' the two outputs passed ByVal.
        ''' </summary>
        Public Function BeginTestTransactionsBySession(ByVal strAccessCode As String, ByVal intSessionID As Integer, ByVal lngTestID As Long, ByVal startRec As Integer, ByVal endRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestTransactionsBySession", New Object() {strAccessCode, intSessionID, lngTestID, startRec, endRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors the blocking unpacking, so both outputs are overwritten together once the call
        ''' completes.
        ''' </summary>
        Public Function EndTestTransactionsBySession(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' TestID is an Integer here, while the other test calls take a Long lngTestID, so an id
        ''' above Integer.MaxValue cannot be sent through this call without an overflow when it is
        ''' converted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestMasterGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestMasterGroups(ByVal strAccessCode As String, ByVal TestID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("TestMasterGroups", New Object() {strAccessCode, TestID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of TestMasterGroups, using the same Integer id.
        ''' </summary>
        Public Function BeginTestMasterGroups(ByVal strAccessCode As String, ByVal TestID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestMasterGroups", New Object() {strAccessCode, TestID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndTestMasterGroups(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngTestID is both input and output: the caller's id is sent, and the variable is
        ''' replaced with whatever id the service returns. The Boolean result is at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestSave(ByVal strAccessCode As String, ByRef lngTestID As Long, ByVal strTestName As String, ByVal lngDockDoorID As Long, ByVal lngTotalCount As Long, ByVal lngUniqueCount As Long, ByVal strNotes As String, ByVal bolIsLocked As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("TestSave", New Object() {strAccessCode, lngTestID, strTestName, lngDockDoorID, lngTotalCount, lngUniqueCount, strNotes, bolIsLocked, strUsername, strMessage, strModuleName, strPageName})
            ' lngTestID precedes strMessage among the ByRef parameters, so it is at index 1. For a
            ' response of {True, 42, ""}, lngTestID becomes 42 and the method returns True. If the
            ' service omits the id, CType(Nothing, Long) sets it to 0, overwriting the caller's
            ' value.
            lngTestID = CType(results(1),Long)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' lngTestID is ByVal here, so the returned id can only be obtained through EndTestSave.
        ''' </summary>
        Public Function BeginTestSave(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strTestName As String, ByVal lngDockDoorID As Long, ByVal lngTotalCount As Long, ByVal lngUniqueCount As Long, ByVal strNotes As String, ByVal bolIsLocked As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestSave", New Object() {strAccessCode, lngTestID, strTestName, lngDockDoorID, lngTotalCount, lngUniqueCount, strNotes, bolIsLocked, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Applies the same index mapping as TestSave: Boolean at 0, id at 1, message at 2.
        ''' </summary>
        Public Function EndTestSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTestID As Long, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTestID = CType(results(1),Long)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sub form: only the message comes back, at index 0, so the only feedback on the outcome
        ''' is strMessage or an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TestDelete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("TestDelete", New Object() {strAccessCode, lngTestID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of TestDelete with the same six values.
        ''' </summary>
        Public Function BeginTestDelete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestDelete", New Object() {strAccessCode, lngTestID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 0, as the blocking form does.
        ''' </summary>
        Public Sub EndTestDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns the service's Boolean from index 0 and the message from index 1. An absent
        ''' Boolean converts to False, which looks the same to the caller as an explicit False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestStart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestStart(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("TestStart", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of TestStart.
        ''' </summary>
        Public Function BeginTestStart(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestStart", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as TestStart: Boolean at 0, message at 1.
        ''' </summary>
        Public Function EndTestStart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same argument list and response layout as TestStart, sent as the TestEnd operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestEnd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestEnd(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("TestEnd", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of TestEnd.
        ''' </summary>
        Public Function BeginTestEnd(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestEnd", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boolean at index 0, message at index 1.
        ''' </summary>
        Public Function EndTestEnd(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same shape as TestStart and TestEnd, sent as the TestClear operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestClear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestClear(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("TestClear", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of TestClear.
        ''' </summary>
        Public Function BeginTestClear(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestClear", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boolean at index 0, message at index 1.
        ''' </summary>
        Public Function EndTestClear(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same shape as the other test calls: the Boolean is at index 0 and the message at index
        ''' 1, sent as the TestComplete operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestComplete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            Dim results() As Object = Me.Invoke("TestComplete", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts TestComplete without blocking; the returned IAsyncResult is what EndInvoke needs
        ''' to collect the Boolean and the message.
        ''' </summary>
        Public Function BeginTestComplete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestComplete", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

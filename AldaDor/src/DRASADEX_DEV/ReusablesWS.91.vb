' Client-side SOAP calls to a remote service whose operations list, read, save, delete and change
' the state of records the methods call tests, ship stock, and read, save and delete alerts. Each
' operation has a blocking method that calls Invoke, and most also have a Begin/End pair that
' splits the same call over BeginInvoke and EndInvoke. Every request sends all parameters, ByRef
' ones included, in the order the signature declares them. The reply is an object array: slot 0
' holds the return value, and the later slots hold the ByRef values in declaration order. An
' asynchronous caller must pass the IAsyncResult from a Begin method to the matching End method,
' which writes back the same outputs the blocking form would.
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
        ''' The SOAP action and namespaces here must match the service's contract. With literal use
        ''' and the wrapped style, each parameter becomes a child element named after the parameter
        ''' inside a wrapper element for the operation, so renaming or reordering a parameter
        ''' changes the message on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke maps the array to the message by position, so the array order must follow the
            ' signature. The ByRef count and message are sent with whatever values the caller
            ' holds, because wrapped ByRef parameters are both input and output.
            Dim results() As Object = Me.Invoke("TestGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total count because the DataTable return fills slot 0 and
            ' intTotalRecCount is the first ByRef parameter. For example, a reply of {table, 250,
            ' ""} sets the caller's total to 250. A Nothing slot converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it sits in slot 2. Swapping the order
            ' of these parameters in the signature would swap the slots.
            strMessage = CType(results(2),String)
            ' The return value is written back only after both ByRef outputs have been set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters of the blocking form become ByVal here, because nothing can be
        ''' written back until the call ends. Their values still go into the request, so the array
        ''' must match the one the blocking form sends.
        ''' </summary>
        Public Function BeginTestGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback runs when the reply arrives, and asyncState comes back unchanged through
            ' the IAsyncResult's AsyncState.
            Return Me.BeginInvoke("TestGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the ByRef outputs of the blocking form reappear here, in the same relative order,
        ''' so the slot numbers below match TestGridView's.
        ''' </summary>
        Public Function EndTestGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the call is still running and raises any fault the service
            ' returned, so a failed call never reaches the casts below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same wrapped literal binding as above, but the reply is a whole DataSet, so it may carry
        ''' more than one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is the only ByRef parameter, so the reply has two slots: the DataSet and
            ' then the message.
            Dim results() As Object = Me.Invoke("TestDetail", New Object() {strAccessCode, lngTestID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The message value is sent even though the caller cannot receive the reply's message
        ''' until EndTestDetail runs.
        ''' </summary>
        Public Function BeginTestDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestDetail", New Object() {strAccessCode, lngTestID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The layout is the same as TestDetail, with the DataSet in slot 0 and the message in slot
        ''' 1.
        ''' </summary>
        Public Function EndTestDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strSessionIDs goes to the service as a single string element, with no splitting or
        ''' checking done in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestPrintDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestPrintDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strSessionIDs As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The session string sits third in the array, between the ID and the message, just as
            ' in the signature.
            Dim results() As Object = Me.Invoke("TestPrintDetail", New Object() {strAccessCode, lngTestID, strSessionIDs, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The argument order must match TestPrintDetail exactly, or the service would read the
        ''' session string as the wrong element.
        ''' </summary>
        Public Function BeginTestPrintDetail(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strSessionIDs As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestPrintDetail", New Object() {strAccessCode, lngTestID, strSessionIDs, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two slots are read back: the DataSet, then the message.
        ''' </summary>
        Public Function EndTestPrintDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged query for one session and test. The window is set by startRec and endRec, the
        ''' total row count comes back through a ByRef parameter, and the filter and sort strings
        ''' are passed through as they are.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestTransactionsBySession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestTransactionsBySession(ByVal strAccessCode As String, ByVal intSessionID As Integer, ByVal lngTestID As Long, ByVal startRec As Integer, ByVal endRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values are sent in signature order. The ByRef total and message ride along
            ' in positions nine and ten of the request.
            Dim results() As Object = Me.Invoke("TestTransactionsBySession", New Object() {strAccessCode, intSessionID, lngTestID, startRec, endRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in TestGridView, slot 1 is the total count. For example, a reply of {page, 1200,
            ' ""} tells the caller that 1200 rows match, whatever the requested window holds.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Parameters mirror the blocking form, with the ByRef values passed by value. Collect the
        ''' page, total and message through EndTestTransactionsBySession.
        ''' </summary>
        Public Function BeginTestTransactionsBySession(ByVal strAccessCode As String, ByVal intSessionID As Integer, ByVal lngTestID As Long, ByVal startRec As Integer, ByVal endRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestTransactionsBySession", New Object() {strAccessCode, intSessionID, lngTestID, startRec, endRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three slots as the blocking form: the table, then the count, then the
        ''' message.
        ''' </summary>
        Public Function EndTestTransactionsBySession(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' TestID is declared Integer here, while other calls pass a Long test ID, so it is
        ''' serialized as a 32-bit integer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestMasterGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestMasterGroups(ByVal strAccessCode As String, ByVal TestID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the message is ByRef, so the reply holds the table in slot 0 and the message in
            ' slot 1.
            Dim results() As Object = Me.Invoke("TestMasterGroups", New Object() {strAccessCode, TestID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The Integer TestID must also be kept here so the request matches the blocking form.
        ''' </summary>
        Public Function BeginTestMasterGroups(ByVal strAccessCode As String, ByVal TestID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestMasterGroups", New Object() {strAccessCode, TestID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two slots are read back: the table, then the message.
        ''' </summary>
        Public Function EndTestMasterGroups(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Save call whose test ID is ByRef, so the service can hand back an ID for the record it
        ''' stored. The Boolean return reports the outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestSave(ByVal strAccessCode As String, ByRef lngTestID As Long, ByVal strTestName As String, ByVal lngDockDoorID As Long, ByVal lngTotalCount As Long, ByVal lngUniqueCount As Long, ByVal strNotes As String, ByVal bolIsLocked As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The caller's current lngTestID is sent as the record to save, and the reply's ID
            ' replaces it.
            Dim results() As Object = Me.Invoke("TestSave", New Object() {strAccessCode, lngTestID, strTestName, lngDockDoorID, lngTotalCount, lngUniqueCount, strNotes, bolIsLocked, strUsername, strMessage, strModuleName, strPageName})
            ' lngTestID is declared before strMessage, so it sits in slot 1. For example, sending
            ' 0 and getting back {True, 42, ""} leaves the caller holding 42.
            lngTestID = CType(results(1),Long)
            ' The message is the second ByRef parameter, so it sits in slot 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The ID passed here is the input value only. The ID the service returns is written by
        ''' EndTestSave.
        ''' </summary>
        Public Function BeginTestSave(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strTestName As String, ByVal lngDockDoorID As Long, ByVal lngTotalCount As Long, ByVal lngUniqueCount As Long, ByVal strNotes As String, ByVal bolIsLocked As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestSave", New Object() {strAccessCode, lngTestID, strTestName, lngDockDoorID, lngTotalCount, lngUniqueCount, strNotes, bolIsLocked, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives the caller the returned ID and message with the same slot layout as TestSave.
        ''' </summary>
        Public Function EndTestSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTestID As Long, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTestID = CType(results(1),Long)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' As a Sub, this call has no return value, so the ByRef message moves into slot 0 of the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TestDelete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The message is sent fourth, matching its place in the signature.
            Dim results() As Object = Me.Invoke("TestDelete", New Object() {strAccessCode, lngTestID, strUserName, strMessage, strModuleName, strPageName})
            ' Slot 0 here is the message, not a return value as in the Function calls above.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Six arguments in signature order. The deletion's message arrives only through
        ''' EndTestDelete.
        ''' </summary>
        Public Function BeginTestDelete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestDelete", New Object() {strAccessCode, lngTestID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors TestDelete: one output, read from slot 0.
        ''' </summary>
        Public Sub EndTestDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This call and the TestEnd, TestClear and TestComplete calls below share one shape: the
        ''' test ID and user go in, and a Boolean plus a ByRef message come back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestStart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestStart(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The message is the only ByRef parameter, so the reply has the Boolean in slot 0 and
            ' the message in slot 1.
            Dim results() As Object = Me.Invoke("TestStart", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same argument order as TestStart, with the message passed by value.
        ''' </summary>
        Public Function BeginTestStart(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestStart", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTestStart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same parameter shape and slot layout as TestStart. Only the operation name and SOAP
        ''' action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestEnd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestEnd(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The operation name string must match the SOAP action's last segment, so the service
            ' routes the call to TestEnd.
            Dim results() As Object = Me.Invoke("TestEnd", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Pair with EndTestEnd to get the result.
        ''' </summary>
        Public Function BeginTestEnd(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestEnd", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTestEnd(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same shape as TestStart and TestEnd, sent under the TestClear action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestClear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestClear(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The reply layout is the Boolean, then the message.
            Dim results() As Object = Me.Invoke("TestClear", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Pair with EndTestClear to get the Boolean and the message.
        ''' </summary>
        Public Function BeginTestClear(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestClear", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTestClear(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same shape as the other state calls, sent under the TestComplete action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestComplete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The reply layout is the Boolean, then the message.
            Dim results() As Object = Me.Invoke("TestComplete", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Pair with EndTestComplete to get the Boolean and the message.
        ''' </summary>
        Public Function BeginTestComplete(ByVal strAccessCode As String, ByVal lngTestID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestComplete", New Object() {strAccessCode, lngTestID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the Boolean from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTestComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sub that sends a barcode, the from and to locations, device, SKU, Decimal quantity and
        ''' shipment ID. Its only output is the ByRef message, and unlike most calls here it takes
        ''' no page name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal lngSKUID As Long, ByVal dcmlQuantity As Decimal, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String)
            ' Eleven values are sent in signature order. The quantity keeps Decimal precision in
            ' the request rather than being converted to a floating-point type.
            Dim results() As Object = Me.Invoke("ShipNS", New Object() {strAccessCode, strBarcode, lngLocationID, lngShipToLocationID, strUsername, lngDeviceID, lngSKUID, dcmlQuantity, lngShipmentID, strMessage, strModuleName})
            ' With no return value, the message is slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Argument order must match ShipNS exactly. The outcome message is available only through
        ''' EndShipNS.
        ''' </summary>
        Public Function BeginShipNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal lngSKUID As Long, ByVal dcmlQuantity As Decimal, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipNS", New Object() {strAccessCode, strBarcode, lngLocationID, lngShipToLocationID, strUsername, lngDeviceID, lngSKUID, dcmlQuantity, lngShipmentID, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output, the message, from slot 0.
        ''' </summary>
        Public Sub EndShipNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sub shaped like TestDelete, but keyed by alert ID. Its reply holds only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AlertDelete(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Six values are sent in signature order, with the message fourth.
            Dim results() As Object = Me.Invoke("AlertDelete", New Object() {strAccessCode, lngAlertID, strUsername, strMessage, strModuleName, strPageName})
            ' Slot 0 is the message, because a Sub has no return slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Pair with EndAlertDelete to get the message.
        ''' </summary>
        Public Function BeginAlertDelete(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AlertDelete", New Object() {strAccessCode, lngAlertID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single output, the message, from slot 0.
        ''' </summary>
        Public Sub EndAlertDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike the other calls, strUserName comes before strPageName here. Because the array is
        ''' positional, that order must be kept in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AlertDetail(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The user name and page name are sent in that swapped order, matching this method's
            ' signature.
            Dim results() As Object = Me.Invoke("AlertDetail", New Object() {strAccessCode, lngAlertID, strMessage, strModuleName, strUserName, strPageName})
            ' The table sits in slot 0 and the message in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument order as AlertDetail, including user name before page name.
        ''' </summary>
        Public Function BeginAlertDetail(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AlertDetail", New Object() {strAccessCode, lngAlertID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndAlertDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sub that sends an alert ID with a Boolean flag and gets only the ByRef message back.
        ''' Only a blocking form is declared here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlertSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AlertSave(ByVal strAccessCode As String, ByVal lngAlertID As Long, ByVal bolIsRemoved As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Seven values are sent in signature order, with the flag third.
            Dim results() As Object = Me.Invoke("AlertSave", New Object() {strAccessCode, lngAlertID, bolIsRemoved, strUsername, strMessage, strModuleName, strPageName})
            ' As with the other Subs, slot 0 carries the message.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

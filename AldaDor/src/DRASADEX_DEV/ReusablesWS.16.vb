' Client-side SOAP proxy calls to a remote web service, unpacking each reply into a DataSet,
' DataTable, Integer or String. Each remote operation has three members: a blocking method built
' on Invoke, and a Begin/End pair built on BeginInvoke and EndInvoke for asynchronous use. Every
' method packs its arguments into an object array in signature order. The reply array holds the
' return value at slot 0 and then the ByRef parameters in signature order, so a Sub's first ByRef
' value lands at slot 0. The Begin and End methods carry no attribute and reach the operation's
' SOAP settings only through the method-name string, so that string must match the attributed
' blocking method.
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
        ''' Uses document/literal, wrapped style, so the arguments travel as child elements of one
        ''' request element named after the operation, in the given namespace. The first string is
        ''' sent as the SOAP action, and it and the namespaces must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPCombineTrailerLoads", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPCombineTrailerLoads(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' strMessage is ByRef but is also placed in the request, so the caller's current value
            ' is sent to the server and then overwritten by the reply. A SOAP fault is raised here
            ' as an exception, and in that case strMessage keeps its old value.
            Dim results() As Object = Me.Invoke("RRPCombineTrailerLoads", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The only out value is strMessage, so the reply array has two entries: the DataSet at
            ' 0 and the message at 1.
            strMessage = CType(results(1),String)
            ' Unlike the list operations below, this one returns a whole DataSet, which may hold
            ' several tables. A null result comes back as Nothing, and a reply of another type
            ' makes CType throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. strMessage is taken by value here because only
        ''' its starting value is sent; the server's reply for it is read later by the End method.
        ''' callback runs when the call completes, and asyncState is handed back through the
        ''' returned IAsyncResult.
        ''' </summary>
        Public Function BeginRRPCombineTrailerLoads(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPCombineTrailerLoads", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginRRPCombineTrailerLoads returned on this same
        ''' proxy. EndInvoke waits if the call has not finished, and it rethrows any fault or
        ''' transport error raised during the call.
        ''' </summary>
        Public Function EndRRPCombineTrailerLoads(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking form: DataSet at 0, message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub operation with no return value, so the reply's only out value, strMessage, sits at
        ''' slot 0 rather than slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPReceiveDataFromLogiFlow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPReceiveDataFromLogiFlow(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The five arguments go in signature order, with strMessage sent as an input even
            ' though it also comes back.
            Dim results() As Object = Me.Invoke("RRPReceiveDataFromLogiFlow", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Here results(0) is the message, not a result set. Reading slot 1 as the Function
            ' methods do would run past the end of this one-entry array.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Begin form takes every argument by value. The ByRef strMessage of the blocking form
        ''' becomes an input only, and its reply value arrives through the matching End method.
        ''' </summary>
        Public Function BeginRRPReceiveDataFromLogiFlow(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPReceiveDataFromLogiFlow", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from the matching Begin call. Because the operation returns
        ''' nothing, this method's only output is the message written back at slot 0.
        ''' </summary>
        Public Sub EndRRPReceiveDataFromLogiFlow(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Eleven arguments travel in this order. Two of them, TotalRecordCount and strMessage, are
        ''' ByRef and come back in the reply, and their order in the signature fixes their reply
        ''' slots.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPCombineTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPCombineTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            ' Invoke pairs the array entries by position with this method's parameter list, so the
            ' array must follow the signature exactly. Swapping StartRec and EndRec here would
            ' quietly send each value under the other's element name.
            Dim results() As Object = Me.Invoke("RRPCombineTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' The table is at slot 0, and the two out values fill slots 1 and 2 in signature
            ' order. If the reply leaves the count null, CType turns it into 0.
            TotalRecordCount = CType(results(1),Integer)
            ' strMessage is the last parameter, so it takes the last reply slot, 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' TotalRecordCount and strMessage are sent here as plain inputs. Their updated values are
        ''' available only through EndRRPCombineTrailersList.
        ''' </summary>
        Public Function BeginRRPCombineTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPCombineTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginRRPCombineTrailersList. The reply has the same three
        ''' entries as the blocking form, so the count and message written here follow the same slot
        ''' rules.
        ''' </summary>
        Public Function EndRRPCombineTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same request and reply shape as RRPCombineTrailersList but is bound to a
        ''' different operation. Only the action string and operation name tell them apart, so a
        ''' change to one signature does not carry over to the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPAddTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            ' Argument order matches the signature above: paging values, the two ids, the export
            ' flag, then the user, module, page and message.
            Dim results() As Object = Me.Invoke("RRPAddTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' Count at slot 1 and message at slot 2, after the DataTable at slot 0.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the count and message by value. A caller that needs their reply values must call
        ''' EndRRPAddTrailersList.
        ''' </summary>
        Public Function BeginRRPAddTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads back the same three reply entries as the blocking RRPAddTrailersList.
        ''' </summary>
        Public Function EndRRPAddTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A third operation with the same eleven-argument signature as the two list calls above.
        ''' Its reply again holds the table, the total count and the message, in that slot order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddCMCTrailersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPAddCMCTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByRef TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByRef strMessage As String) As System.Data.DataTable
            ' The array order must track the signature, because element names are taken by
            ' position from this method's parameters.
            Dim results() As Object = Me.Invoke("RRPAddCMCTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage})
            ' A null count in the reply becomes 0 through CType, so a zero here does not show
            ' whether the server sent a value.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RRPAddCMCTrailersList. TotalRecordCount and strMessage are inputs
        ''' only at this point.
        ''' </summary>
        Public Function BeginRRPAddCMCTrailersList(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intMRPID As Integer, ByVal intFromID As Integer, ByVal TotalRecordCount As Integer, ByVal DataExport As Boolean, ByVal strUserName As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddCMCTrailersList", New Object() {strAccessCode, StartRec, EndRec, intMRPID, intFromID, TotalRecordCount, DataExport, strUserName, strModuleName, strPageName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginRRPAddCMCTrailersList and writes the count and message back to the
        ''' caller's variables.
        ''' </summary>
        Public Function EndRRPAddCMCTrailersList(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here the ByRef pair intTotalRecCount and strMessage sits in the middle of the signature,
        ''' yet the reply slots follow the order of the ByRef parameters alone: table at 0, count at
        ''' 1, message at 2. filterDynamic, sortcolumn and sortdir are sent as text with no
        ''' client-side checks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPSuggesteGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPSuggesteGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The filter and sort strings go as the fourth to sixth elements. The module, page and
            ' user names come after the message here, unlike in the list operations.
            Dim results() As Object = Me.Invoke("RRPSuggesteGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount is the first ByRef parameter, so it takes slot 1 even though seven
            ' arguments precede it in the request.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' All eleven values are sent by value. The count and message from the server are collected
        ''' by EndRRPSuggesteGridView.
        ''' </summary>
        Public Function BeginRRPSuggesteGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPSuggesteGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same three-slot reply as the blocking form, so the table, count and message
        ''' come back together only once the call completes.
        ''' </summary>
        Public Function EndRRPSuggesteGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same signature and reply layout as RRPSuggesteGridView but targets a separate
        ''' operation. The filter and sort strings pass through unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAcceptedGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPAcceptedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Argument order mirrors the signature, and the ByRef count and message are also sent
            ' with their current values.
            Dim results() As Object = Me.Invoke("RRPAcceptedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1, with a null count read as 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of RRPAcceptedGridView, with the count and message sent as inputs.
        ''' </summary>
        Public Function BeginRRPAcceptedGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAcceptedGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call begun by BeginRRPAcceptedGridView, and any fault raised by the service
        ''' surfaces here.
        ''' </summary>
        Public Function EndRRPAcceptedGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both UserName and strUserName are sent as separate elements, and the client does not
        ''' check that they agree. newshipments travels as a single string, so any list it carries
        ''' must already be encoded by the caller. The reply holds the table at slot 0 and
        ''' strMessage at slot 1, even though strMessage is the fifth parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerCombine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal MRPID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eight arguments in signature order. MRPID is sent as an Integer element between the
            ' shipment string and the first user name.
            Dim results() As Object = Me.Invoke("TrailerCombine", New Object() {strAccessCode, newshipments, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter, hence slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of TrailerCombine. strMessage is input only here.
        ''' </summary>
        Public Function BeginTrailerCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal MRPID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerCombine", New Object() {strAccessCode, newshipments, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gets the table and message once the TrailerCombine call completes.
        ''' </summary>
        Public Function EndTrailerCombine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as TrailerCombine except that an Integer trailerid replaces the shipment
        ''' string. It returns a DataTable and one out message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddToTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPAddToTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' trailerid and MRPID follow the access code, and both user-name arguments are sent.
            Dim results() As Object = Me.Invoke("RRPAddToTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' Message at slot 1, table at slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts RRPAddToTrailer asynchronously. Its result and message are read by
        ''' EndRRPAddToTrailer.
        ''' </summary>
        Public Function BeginRRPAddToTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddToTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginRRPAddToTrailer.
        ''' </summary>
        Public Function EndRRPAddToTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameters and reply layout as RRPAddToTrailer, but bound to a separate operation
        ''' name and action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAddToCMCTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RRPAddToCMCTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order is identical to RRPAddToTrailer, so the two requests differ only
            ' in operation name.
            Dim results() As Object = Me.Invoke("RRPAddToCMCTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' One out value, so the message is at slot 1 after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of RRPAddToCMCTrailer.
        ''' </summary>
        Public Function BeginRRPAddToCMCTrailer(ByVal strAccessCode As String, ByVal trailerid As Integer, ByVal MRPID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAddToCMCTrailer", New Object() {strAccessCode, trailerid, MRPID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and writes the message back through the ByRef argument.
        ''' </summary>
        Public Function EndRRPAddToCMCTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub with one ByRef message and no return. The reply array has a single entry, which is
        ''' copied back into strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPApproveSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPApproveSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intMRPID is the only id sent. The message goes out as an input and returns as the
            ' sole reply value.
            Dim results() As Object = Me.Invoke("RRPApproveSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 holds the message because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of RRPApproveSuggested. The End method below yields only the message.
        ''' </summary>
        Public Function BeginRRPApproveSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPApproveSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows a fault raised by the service. Otherwise strMessage receives the
        ''' reply at slot 0.
        ''' </summary>
        Public Sub EndRRPApproveSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same single-id, message-only shape as RRPApproveSuggested, sent to a different
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPRejectSuggested", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPRejectSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Arguments in signature order, with the message sent as both input and output.
            Dim results() As Object = Me.Invoke("RRPRejectSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' The sole reply entry is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of RRPRejectSuggested.
        ''' </summary>
        Public Function BeginRRPRejectSuggested(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPRejectSuggested", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginRRPRejectSuggested and reads the message from slot 0.
        ''' </summary>
        Public Sub EndRRPRejectSuggested(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' A third message-only operation on a single intMRPID, following the same Sub pattern.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPAssignToCMC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RRPAssignToCMC(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Six arguments, the message third, matching the signature order.
            Dim results() As Object = Me.Invoke("RRPAssignToCMC", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' Message at slot 0, as in the other Sub operations.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of RRPAssignToCMC.
        ''' </summary>
        Public Function BeginRRPAssignToCMC(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RRPAssignToCMC", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes RRPAssignToCMC and returns only the message.
        ''' </summary>
        Public Sub EndRRPAssignToCMC(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The location and shipment ids are Long, unlike the Integer ids elsewhere, so they travel
        ''' as 64-bit XML integers. The reply holds the table at slot 0 and the message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The ids are boxed as Long in the array, and their position decides which element
            ' each becomes.
            Dim results() As Object = Me.Invoke("TrailerListByLocation", New Object() {strAccessCode, lngLocationID, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only ByRef parameter, so it takes slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of TrailerListByLocation, with the message sent by value.
        ''' </summary>
        Public Function BeginTrailerListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerListByLocation", New Object() {strAccessCode, lngLocationID, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginTrailerListByLocation. The table comes from slot
        ''' 0 and the message from slot 1.
        ''' </summary>
        Public Function EndTrailerListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
End Namespace

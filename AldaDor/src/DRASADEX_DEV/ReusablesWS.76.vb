' Client-side SOAP calls for security-group, trailer and shipment operations, all sent through the
' inherited SoapHttpClientProtocol machinery. Each operation appears as up to three members. A
' blocking call uses Invoke; a Begin method uses BeginInvoke and returns an IAsyncResult; an End
' method takes that IAsyncResult back, calls EndInvoke and unpacks the reply. Every request
' carries an access code plus module, page and user names beside the operation's own arguments,
' and every reply hands back a message string through a ByRef parameter. The results array holds
' the return value first, when there is one, followed by the ByRef values in signature order, so
' the indexes used when unpacking depend on whether the method is a Sub or a Function.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginSecurityGroupModules(ByVal strAccessCode As String, ByVal lngSecurityGroupID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the service method by the name string, so
            ' "SecurityGroupModules" must match a method of that name in this class exactly. The
            ' array must follow that method's parameter order, because values are serialized by
            ' position. strMessage goes out ByVal here, because nothing can be written back to the
            ' caller until the End call.
            Return Me.BeginInvoke("SecurityGroupModules", New Object() {strAccessCode, lngSecurityGroupID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupModules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call started by BeginSecurityGroupModules if it is still
            ' running. It raises any SOAP or transport failure here rather than in the Begin call,
            ' and it needs the same IAsyncResult that Begin returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message because index 0 is taken by the DataTable return value; if
            ' the reply has no message element this yields Nothing.
            strMessage = CType(results(1),String)
            ' Casts the return value back from Object; a reply without a table gives Nothing, so
            ' callers must check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModulesSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SecurityGroupModulesSave(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strModules As String, ByVal strValues As String, ByVal strAccessTypes As String, ByVal strFeatures As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Blocks the calling thread until the reply arrives or the request fails. strMessage
            ' is ByRef, so it travels in the request as well as the response.
            Dim results() As Object = Me.Invoke("SecurityGroupModulesSave", New Object() {strAccessCode, intSecurityGroupID, strModules, strValues, strAccessTypes, strFeatures, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value, so the ByRef message is the only reply value and sits at
            ' index 0; a one-element reply {m} sets strMessage to m.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSecurityGroupModulesSave(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strModules As String, ByVal strValues As String, ByVal strAccessTypes As String, ByVal strFeatures As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order matches SecurityGroupModulesSave. strModules, strValues,
            ' strAccessTypes and strFeatures are sent as plain strings, so any structure packed
            ' inside them is agreed between caller and service, not checked here.
            Return Me.BeginInvoke("SecurityGroupModulesSave", New Object() {strAccessCode, intSecurityGroupID, strModules, strValues, strAccessTypes, strFeatures, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSecurityGroupModulesSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginSecurityGroupModulesSave; a failed save
            ' surfaces as an exception on this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking version, index 0 is the message because the operation returns
            ' nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModuleFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupModuleFeatures(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByVal intSecurityGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' intModuleID comes before intSecurityGroupID. Both are Integer, so swapping them
            ' would still compile but would send each value under the other's element.
            Dim results() As Object = Me.Invoke("SecurityGroupModuleFeatures", New Object() {strAccessCode, intModuleID, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' The message follows the returned table, hence index 1.
            strMessage = CType(results(1),String)
            ' The returned table may be Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupModuleFeatures(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByVal intSecurityGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same seven values in the same order as the blocking call, so both paths send
            ' identical requests.
            Return Me.BeginInvoke("SecurityGroupModuleFeatures", New Object() {strAccessCode, intModuleID, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupModuleFeatures(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for BeginSecurityGroupModuleFeatures to finish and raises any
            ' service fault here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the message, since index 0 is the table.
            strMessage = CType(results(1),String)
            ' Cast of the returned table; Nothing if absent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerTransactionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerTransactionList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngTrailerID is a Long and is serialized as a 64-bit integer element.
            Dim results() As Object = Me.Invoke("TrailerTransactionList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' The ByRef message is the second reply value, after the table.
            strMessage = CType(results(1),String)
            ' Returns the table from index 0 of the reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerTransactionList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pairs with EndTrailerTransactionList; the state object is handed back on the
            ' IAsyncResult for the callback to use.
            Return Me.BeginInvoke("TrailerTransactionList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerTransactionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks if the call begun by BeginTrailerTransactionList has not yet completed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, after the returned table.
            strMessage = CType(results(1),String)
            ' Table at index 0; Nothing if the reply has none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument shape as TrailerTransactionList; only the service method name differs,
            ' and that name selects which operation runs.
            Dim results() As Object = Me.Invoke("TrailerShipmentList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Returned table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerShipmentList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts TrailerShipmentList without waiting; the result is read only through
            ' EndTrailerShipmentList.
            Return Me.BeginInvoke("TrailerShipmentList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke raises any fault from the asynchronous TrailerShipmentList call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            ' Index 0 holds the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSaveShipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSaveShipment(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The trailer ID comes before the shipment ID. Both are Long, so a swap compiles but
            ' links the wrong pair.
            Dim results() As Object = Me.Invoke("TrailerSaveShipment", New Object() {strAccessCode, lngTrailerID, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerSaveShipment(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Matches the blocking TrailerSaveShipment argument order, with strMessage sent ByVal.
            Return Me.BeginInvoke("TrailerSaveShipment", New Object() {strAccessCode, lngTrailerID, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerSaveShipment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for and completes the call started by BeginTrailerSaveShipment.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0, the only reply value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerCheckIng", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerCheckIng(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByVal strTrailer As String, ByVal strLotNumber As String, ByVal intDockDoorID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Ten values are sent in signature order, with intDockDoorID placed just before
            ' strMessage; reordering this array changes which element each value is sent as.
            Dim results() As Object = Me.Invoke("TrailerCheckIng", New Object() {strAccessCode, lngTrailerID, strDriver, strTrailer, strLotNumber, intDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' The only value the reply carries back is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerCheckIng(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByVal strTrailer As String, ByVal strLotNumber As String, ByVal intDockDoorID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same ten values as TrailerCheckIng, followed by the callback and state that
            ' BeginInvoke needs.
            Return Me.BeginInvoke("TrailerCheckIng", New Object() {strAccessCode, lngTrailerID, strDriver, strTrailer, strLotNumber, intDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerCheckIng(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the TrailerCheckIng call and raises any error it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerReposition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerReposition(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strLotNumber As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Here the dock door ID is a Long, while TrailerCheckIng takes an Integer, so callers
            ' pass the width each signature expects.
            Dim results() As Object = Me.Invoke("TrailerReposition", New Object() {strAccessCode, lngTrailerID, strLotNumber, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 0, since the Sub returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerReposition(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strLotNumber As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins TrailerReposition; the caller keeps the IAsyncResult for
            ' EndTrailerReposition.
            Return Me.BeginInvoke("TrailerReposition", New Object() {strAccessCode, lngTrailerID, strLotNumber, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerReposition(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the reposition call to finish if it is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerCheckOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerCheckOut(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strCheckOut As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strCheckOut is sent as a string as given, with no parsing or validation in this
            ' class.
            Dim results() As Object = Me.Invoke("TrailerCheckOut", New Object() {strAccessCode, lngTrailerID, strCheckOut, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerCheckOut(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strCheckOut As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same order as TrailerCheckOut; the message is input only on this path.
            Return Me.BeginInvoke("TrailerCheckOut", New Object() {strAccessCode, lngTrailerID, strCheckOut, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerCheckOut(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the asynchronous TrailerCheckOut.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDockList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerDockList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Takes a location ID rather than a trailer ID; the remaining arguments follow the
            ' same pattern as the other list calls.
            Dim results() As Object = Me.Invoke("TrailerDockList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 1, after the table.
            strMessage = CType(results(1),String)
            ' Table at index 0; may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerDockList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts TrailerDockList with the same six values as the blocking call.
            Return Me.BeginInvoke("TrailerDockList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerDockList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for BeginTrailerDockList to finish and raises any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            ' Index 0 holds the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDeleteShipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerDeleteShipment(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intTrailerID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The shipment ID precedes the trailer ID here, the reverse of TrailerSaveShipment;
            ' both are Integer, so a mix-up compiles without complaint.
            Dim results() As Object = Me.Invoke("TrailerDeleteShipment", New Object() {strAccessCode, intShipmentID, intTrailerID, strMessage, strModuleName, strPageName, strUsername})
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerDeleteShipment(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intTrailerID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the shipment-then-trailer order of TrailerDeleteShipment.
            Return Me.BeginInvoke("TrailerDeleteShipment", New Object() {strAccessCode, intShipmentID, intTrailerID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerDeleteShipment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Completes the asynchronous delete; errors surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentRTIList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so it is sent in the request and overwritten from the
            ' reply. filterDynamic, sortcolumn and sortdir pass through as strings, so this class
            ' does not check them.
            Dim results() As Object = Me.Invoke("ShipmentRTIList", New Object() {strAccessCode, intStartRec, intEndRec, intShipmentID, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef values follow the return value. For a reply {table, 120, m}, the count
            ' becomes 120 and the message m. A missing count gives CType(Nothing, Integer), which
            ' is 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count because ByRef values keep their signature order.
            strMessage = CType(results(2),String)
            ' The page of rows is returned from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentRTIList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both intTotalRecCount and strMessage are ByVal here. Their updated values come back
            ' only through EndShipmentRTIList.
            Return Me.BeginInvoke("ShipmentRTIList", New Object() {strAccessCode, intStartRec, intEndRec, intShipmentID, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentRTIList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for and completes the call started by BeginShipmentRTIList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total count, matching the blocking version.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the message.
            strMessage = CType(results(2),String)
            ' Index 0 is the DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAudit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal NewRTIs As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Both UserName and strUserName are sent, as separate elements; nothing in this class
            ' relates the two. LostRTIS and NewRTIs go out as single strings.
            Dim results() As Object = Me.Invoke("ShipmentAudit", New Object() {strAccessCode, LostRTIS, NewRTIs, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1, after the Boolean result.
            strMessage = CType(results(1),String)
            ' VB converts Nothing to False, so a reply with no result element reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal NewRTIs As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same nine values as ShipmentAudit, then the callback and state.
            Return Me.BeginInvoke("ShipmentAudit", New Object() {strAccessCode, LostRTIS, NewRTIs, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAudit(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Completes the asynchronous ShipmentAudit and raises any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            ' Index 0 holds the Boolean outcome; an absent value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAuditNS(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal Quantity As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' ShipmentID, SKUID and Quantity are all Integer, so the array order alone decides
            ' which element each is sent as.
            Dim results() As Object = Me.Invoke("ShipmentAuditNS", New Object() {strAccessCode, ShipmentID, SKUID, Quantity, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Boolean result at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAuditNS(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal Quantity As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts ShipmentAuditNS with the same argument order as the blocking call.
            Return Me.BeginInvoke("ShipmentAuditNS", New Object() {strAccessCode, ShipmentID, SKUID, Quantity, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAuditNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Waits for the asynchronous ShipmentAuditNS to complete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            ' Index 0 holds the Boolean result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentCombine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' newshipments is one string sent as is, and ShipmentID travels as a separate integer.
            Dim results() As Object = Me.Invoke("ShipmentCombine", New Object() {strAccessCode, newshipments, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1, after the Boolean.
            strMessage = CType(results(1),String)
            ' The Boolean at index 0 is returned; Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins ShipmentCombine; pair with EndShipmentCombine using the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("ShipmentCombine", New Object() {strAccessCode, newshipments, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentCombine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Completes the asynchronous ShipmentCombine and raises any error it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message.
            strMessage = CType(results(1),String)
            ' Index 0 holds the Boolean result.
            Return CType(results(0),Boolean)
        End Function
    End Class
End Namespace

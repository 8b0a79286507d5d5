' Exposes a remote SOAP web service as typed Visual Basic calls for security group maintenance,
' trailer check-in, repositioning, check-out and shipment assignment, and trailer and dock
' lookups. Each operation comes in three forms: a blocking call that sends the arguments through
' Invoke and unpacks the reply, and a Begin/End pair that splits the same request across
' BeginInvoke and EndInvoke. In every form the arguments go out as an object array in exactly the
' order of the blocking method's parameters. The reply comes back as an object array holding the
' return value first, when there is one, followed by the ByRef values in declaration order. The
' Begin and End halves share nothing but the IAsyncResult, so End must receive the handle its own
' Begin produced.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SecurityGroupSave(ByVal strAccessCode As String, ByRef intSecurityGroupID As Integer, ByVal strSecurityGroupName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke looks up the SOAP metadata of the method named by this string on this class,
            ' so the string must match this method's name and the array must list values in
            ' parameter order. ByRef values are sent with their current contents as well as
            ' returned.
            Dim results() As Object = Me.Invoke("SecurityGroupSave", New Object() {strAccessCode, intSecurityGroupID, strSecurityGroupName, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value, so the reply array holds only the ByRef values in
            ' declaration order. For a reply carrying 42 and "Saved", results(0) is 42 and
            ' overwrites the caller's group ID variable.
            intSecurityGroupID = CType(results(0),Integer)
            ' The message is second because intSecurityGroupID precedes it in the signature. A
            ' missing message converts to Nothing, while a missing results(0) above would convert
            ' to 0 for the Integer.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSecurityGroupSave(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strSecurityGroupName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef parameters become ByVal here because the request only needs their current
            ' values. The outputs are collected later by EndSecurityGroupSave, and the name passed
            ' makes BeginInvoke reuse the SOAP attribute on SecurityGroupSave.
            Return Me.BeginInvoke("SecurityGroupSave", New Object() {strAccessCode, intSecurityGroupID, strSecurityGroupName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSecurityGroupSave(ByVal asyncResult As System.IAsyncResult, ByRef intSecurityGroupID As Integer, ByRef strMessage As String)
            ' EndInvoke waits for the request started with this handle to finish and rethrows any
            ' SOAP or transport error from it. The array has the same layout as in the blocking
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same indices as the blocking form: the group ID is first and the message second.
            intSecurityGroupID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SecurityGroupDelete(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is the only ByRef value and sits third in the request array, matching its
            ' position in the signature.
            Dim results() As Object = Me.Invoke("SecurityGroupDelete", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value and one ByRef parameter, the reply array holds just the message
            ' at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSecurityGroupDelete(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same array as SecurityGroupDelete. The callback, if given, runs on
            ' completion, and asyncState can be read back from the returned IAsyncResult.
            Return Me.BeginInvoke("SecurityGroupDelete", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSecurityGroupDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pass the handle returned by BeginSecurityGroupDelete. A handle from another Begin
            ' call would unpack a reply with a different layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message for the same reason as in the blocking delete.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupModules(ByVal strAccessCode As String, ByVal lngSecurityGroupID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Functions put the return value ahead of the ByRef values in the reply, so this index
            ' layout differs from the Sub calls above.
            Dim results() As Object = Me.Invoke("SecurityGroupModules", New Object() {strAccessCode, lngSecurityGroupID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1, not 0: results(0) holds the DataTable and the message follows it.
            strMessage = CType(results(1),String)
            ' Returns the table as deserialized. A reply without one yields Nothing, so callers
            ' should check it before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupModules(ByVal strAccessCode As String, ByVal lngSecurityGroupID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the request is sent here. The table and the message arrive through
            ' EndSecurityGroupModules.
            Return Me.BeginInvoke("SecurityGroupModules", New Object() {strAccessCode, lngSecurityGroupID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupModules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request begun with this handle and rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1, after the table, matching the blocking form.
            strMessage = CType(results(1),String)
            ' The table is at index 0 and may be Nothing, as in SecurityGroupModules.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModulesSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SecurityGroupModulesSave(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strModules As String, ByVal strValues As String, ByVal strAccessTypes As String, ByVal strFeatures As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strModules, strValues, strAccessTypes and strFeatures go out as four separate
            ' strings in this order. Nothing here splits or checks them, so any pairing between
            ' them is left to the caller and the server.
            Dim results() As Object = Me.Invoke("SecurityGroupModulesSave", New Object() {strAccessCode, intSecurityGroupID, strModules, strValues, strAccessTypes, strFeatures, strMessage, strModuleName, strPageName, strUsername})
            ' This is a Sub with one ByRef parameter, so the message is the whole reply at index
            ' 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSecurityGroupModulesSave(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strModules As String, ByVal strValues As String, ByVal strAccessTypes As String, ByVal strFeatures As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries the same ten values in the same order as the blocking save, plus the
            ' callback and state.
            Return Me.BeginInvoke("SecurityGroupModulesSave", New Object() {strAccessCode, intSecurityGroupID, strModules, strValues, strAccessTypes, strFeatures, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSecurityGroupModulesSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The handle must come from BeginSecurityGroupModulesSave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because this operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModuleFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupModuleFeatures(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByVal intSecurityGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' intModuleID comes before intSecurityGroupID. Both are Integer, so swapping the two
            ' arguments would still compile but would send the wrong IDs.
            Dim results() As Object = Me.Invoke("SecurityGroupModuleFeatures", New Object() {strAccessCode, intModuleID, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' The message follows the returned table in the reply, so it is read from index 1.
            strMessage = CType(results(1),String)
            ' Index 0 is the feature table, which is Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupModuleFeatures(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByVal intSecurityGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two IDs must keep the order used by the blocking call.
            Return Me.BeginInvoke("SecurityGroupModuleFeatures", New Object() {strAccessCode, intModuleID, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupModuleFeatures(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the matching request and rethrows any failure it met.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as SecurityGroupModuleFeatures: the message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerTransactionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerTransactionList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngTrailerID is sent as a Long, so the server contract expects a 64-bit value here.
            Dim results() As Object = Me.Invoke("TrailerTransactionList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the table return value comes first.
            strMessage = CType(results(1),String)
            ' Returns the table or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerTransactionList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without waiting. The results come from
            ' EndTrailerTransactionList.
            Return Me.BeginInvoke("TrailerTransactionList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerTransactionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The handle must come from BeginTrailerTransactionList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message comes after the table, at index 1.
            strMessage = CType(results(1),String)
            ' The table is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument layout as TrailerTransactionList; only the operation name differs.
            Dim results() As Object = Me.Invoke("TrailerShipmentList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes after the table in the reply.
            strMessage = CType(results(1),String)
            ' The table is at index 0 and may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerShipmentList(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name must match the blocking method so the same SOAP metadata is used.
            Return Me.BeginInvoke("TrailerShipmentList", New Object() {strAccessCode, lngTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerShipmentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request begun with this handle and rethrows its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same indices as the blocking call.
            strMessage = CType(results(1),String)
            ' Returns the table or Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSaveShipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSaveShipment(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The trailer ID is sent before the shipment ID, and both are Long.
            Dim results() As Object = Me.Invoke("TrailerSaveShipment", New Object() {strAccessCode, lngTrailerID, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message is the only reply element.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerSaveShipment(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the trailer-then-shipment order of the blocking call.
            Return Me.BeginInvoke("TrailerSaveShipment", New Object() {strAccessCode, lngTrailerID, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerSaveShipment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The handle must come from BeginTrailerSaveShipment.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerCheckIng", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerCheckIng(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByVal strTrailer As String, ByVal strLotNumber As String, ByVal intDockDoorID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intDockDoorID is an Integer here, while TrailerReposition takes its door ID as a
            ' Long, so each signature fixes the type that is serialized.
            Dim results() As Object = Me.Invoke("TrailerCheckIng", New Object() {strAccessCode, lngTrailerID, strDriver, strTrailer, strLotNumber, intDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef value, so it is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerCheckIng(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strDriver As String, ByVal strTrailer As String, ByVal strLotNumber As String, ByVal intDockDoorID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries the same ten values in the same order as TrailerCheckIng.
            Return Me.BeginInvoke("TrailerCheckIng", New Object() {strAccessCode, lngTrailerID, strDriver, strTrailer, strLotNumber, intDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerCheckIng(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the check-in request and rethrows any SOAP or transport error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerReposition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerReposition(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strLotNumber As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The lot number is sent before the dock door ID, unlike TrailerCheckIng, which puts
            ' driver and trailer text first.
            Dim results() As Object = Me.Invoke("TrailerReposition", New Object() {strAccessCode, lngTrailerID, strLotNumber, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds only the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerReposition(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strLotNumber As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the argument order of TrailerReposition.
            Return Me.BeginInvoke("TrailerReposition", New Object() {strAccessCode, lngTrailerID, strLotNumber, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerReposition(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The handle must come from BeginTrailerReposition.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerCheckOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerCheckOut(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strCheckOut As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strCheckOut is sent as text and is not parsed or checked here.
            Dim results() As Object = Me.Invoke("TrailerCheckOut", New Object() {strAccessCode, lngTrailerID, strCheckOut, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the single reply element.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerCheckOut(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strCheckOut As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same values and order as TrailerCheckOut.
            Return Me.BeginInvoke("TrailerCheckOut", New Object() {strAccessCode, lngTrailerID, strCheckOut, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerCheckOut(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the check-out request and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDockList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerDockList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' This lookup is keyed by a location ID, not a trailer ID.
            Dim results() As Object = Me.Invoke("TrailerDockList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' The message follows the returned table.
            strMessage = CType(results(1),String)
            ' Returns the dock table, or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTrailerDockList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the location-based request without waiting.
            Return Me.BeginInvoke("TrailerDockList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerDockList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The handle must come from BeginTrailerDockList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerDeleteShipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerDeleteShipment(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intTrailerID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The shipment ID comes before the trailer ID here, the reverse of
            ' TrailerSaveShipment, and both are Integer rather than Long.
            Dim results() As Object = Me.Invoke("TrailerDeleteShipment", New Object() {strAccessCode, intShipmentID, intTrailerID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only reply element.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerDeleteShipment(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal intTrailerID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the shipment-then-trailer order of the blocking delete.
            Return Me.BeginInvoke("TrailerDeleteShipment", New Object() {strAccessCode, intShipmentID, intTrailerID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerDeleteShipment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the delete request and rethrows its failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentRequestTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentRequestTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strArrivalDate As String, ByVal lngSizeID As Long, ByVal lngFromLocationID As Long, ByVal lngCarrierID As Long, ByVal lngLocationID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' The layout differs from the other calls: strUserName comes before strMessage and no
            ' page name is sent. strArrivalDate travels as text with no formatting or checking
            ' here.
            Dim results() As Object = Me.Invoke("ShipmentRequestTrailer", New Object() {strAccessCode, intShipmentID, strArrivalDate, lngSizeID, lngFromLocationID, lngCarrierID, lngLocationID, lngShipmentMethodID, lngFreightTermID, strUserName, strMessage, strModuleName})
            ' The Boolean return value takes index 0, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' Converting a missing value to Boolean gives False, so a reply without a result reads
            ' the same as a refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentRequestTrailer(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strArrivalDate As String, ByVal lngSizeID As Long, ByVal lngFromLocationID As Long, ByVal lngCarrierID As Long, ByVal lngLocationID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twelve values must keep the unusual order of ShipmentRequestTrailer, with the
            ' user name before the message.
            Return Me.BeginInvoke("ShipmentRequestTrailer", New Object() {strAccessCode, intShipmentID, strArrivalDate, lngSizeID, lngFromLocationID, lngCarrierID, lngLocationID, lngShipmentMethodID, lngFreightTermID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentRequestTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' The handle must come from BeginShipmentRequestTrailer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1, after the Boolean.
            strMessage = CType(results(1),String)
            ' Returns the Boolean at index 0, which becomes False if the reply holds none.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignTrailerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssignTrailerList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The lookup is keyed by a shipment ID sent as a Long.
            Dim results() As Object = Me.Invoke("AssignTrailerList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' The message follows the returned table.
            strMessage = CType(results(1),String)
            ' Returns the table, or Nothing if none came back.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAssignTrailerList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without waiting. The table comes from EndAssignTrailerList.
            Return Me.BeginInvoke("AssignTrailerList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAssignTrailerList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the matching request and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class


End Namespace

' Exposes a set of SOAP operations on a remote web service as ordinary methods of a client proxy,
' so callers can make each remote call as if it were local. Every operation comes in three forms:
' a blocking method that calls Invoke, a Begin method that starts the same request through
' BeginInvoke and returns an IAsyncResult, and an End method that takes that IAsyncResult and
' unpacks the reply. The name string and the object array passed to the base class decide which
' operation is called and what goes into the request body, in order. Replies come back as an
' object array, and its slots are copied into ByRef arguments or returned. Most operations take an
' access code plus module, page and user names alongside their own data, and report back only
' through a message string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute on the blocking method carries the SOAP action, the request and response
        ''' namespaces, and the literal, wrapped encoding. Invoke and BeginInvoke find these
        ''' settings by the name string they are given. The Begin and End pair therefore need no
        ''' attribute of their own, but they depend on that string matching this method's name.
        ''' Renaming the method without updating the strings in all three forms stops the call from
        ''' being mapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidaySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub HolidaySave(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strHolidayDate As String, ByVal lngLocationID As Long, ByVal intRegionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The object array must list the arguments in the same order as the parameter list,
            ' because the request body is built position by position. strMessage is sent with
            ' whatever value the caller passed, even though it is mainly read back. Invoke blocks
            ' until the reply arrives and throws on a SOAP fault or a transport failure. In that
            ' case the next line never runs and strMessage keeps its old value.
            Dim results() As Object = Me.Invoke("HolidaySave", New Object() {strAccessCode, lngHolidayID, strHolidayDate, lngLocationID, intRegionID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, slot 0 of the reply holds the new value of the first ByRef
            ' parameter. CType of Nothing to String gives Nothing rather than throwing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. strMessage is ByVal here because nothing can
        ''' be written back until EndHolidaySave runs. callback fires when the reply is ready, and
        ''' asyncState is carried through to the returned IAsyncResult for the caller's own use.
        ''' </summary>
        Public Function BeginHolidaySave(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strHolidayDate As String, ByVal lngLocationID As Long, ByVal intRegionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches the blocking call exactly, so both paths produce the same
            ' request body.
            Return Me.BeginInvoke("HolidaySave", New Object() {strAccessCode, lngHolidayID, strHolidayDate, lngLocationID, intRegionID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginHolidaySave. It waits if the reply has
        ''' not arrived yet, and any fault from the call is raised here rather than in the Begin
        ''' method.
        ''' </summary>
        Public Sub EndHolidaySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking form: slot 0 is the returned message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' HolidayDelete identifies the record by lngHolidayID alone, whereas HolidaySave also
        ''' sends the date as text, a location and a region.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HolidayDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub HolidayDelete(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six values in declaration order. If the signature is reordered, this array must be
            ' reordered to match, or values will be sent under the wrong element names.
            Dim results() As Object = Me.Invoke("HolidayDelete", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername})
            ' The only output is the message in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Begin form takes the same inputs as HolidayDelete, with strMessage passed by value.
        ''' The message only comes back through EndHolidayDelete.
        ''' </summary>
        Public Function BeginHolidayDelete(ByVal strAccessCode As String, ByVal lngHolidayID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HolidayDelete", New Object() {strAccessCode, lngHolidayID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginHolidayDelete. It blocks until completion and rethrows any failure from
        ''' the call.
        ''' </summary>
        Public Sub EndHolidayDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' DecodeRFIDTag takes no access code and no caller details. It returns two values, both
        ''' through ByRef parameters, so its reply carries two slots.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecodeRFIDTag", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DecodeRFIDTag(ByVal sTag As String, ByRef sBarcode As String, ByRef sEPCStandard As String)
            ' Both ByRef values go out in the request as well, since the wrapped style sends every
            ' in-out parameter along with sTag.
            Dim results() As Object = Me.Invoke("DecodeRFIDTag", New Object() {sTag, sBarcode, sEPCStandard})
            ' Slot order follows the order of the ByRef parameters: slot 0 is sBarcode.
            sBarcode = CType(results(0),String)
            ' Slot 1 is sEPCStandard. Swapping the two parameters in the signature would swap what
            ' lands in each variable.
            sEPCStandard = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The ByVal copies of sBarcode and sEPCStandard only fill the request. Callers read the
        ''' decoded values from EndDecodeRFIDTag.
        ''' </summary>
        Public Function BeginDecodeRFIDTag(ByVal sTag As String, ByVal sBarcode As String, ByVal sEPCStandard As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DecodeRFIDTag", New Object() {sTag, sBarcode, sEPCStandard}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Recovers both outputs together from the one reply, in the same slot order as the
        ''' blocking form.
        ''' </summary>
        Public Sub EndDecodeRFIDTag(ByVal asyncResult As System.IAsyncResult, ByRef sBarcode As String, ByRef sEPCStandard As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            sBarcode = CType(results(0),String)
            sEPCStandard = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' As a Function, slot 0 of the reply holds the returned DataTable and the ByRef message
        ''' moves to slot 1. The Sub-based operations here keep the message in slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminFunctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdminFunctionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The same five-value request shape is used by BulkActivityFunctionList. Only the
            ' action name separates them.
            Dim results() As Object = Me.Invoke("AdminFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is assigned first because Return ends the method, and a later assignment
            ' would never run.
            strMessage = CType(results(1),String)
            ' The DataTable is built from the XML in the reply. If the reply carries no table, the
            ' cast yields Nothing, so callers get Nothing rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByVal strMessage only seeds the request. The table and the message both arrive
        ''' through EndAdminFunctionList.
        ''' </summary>
        Public Function BeginAdminFunctionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the blocking form: table in slot 0, message in slot 1.
        ''' </summary>
        Public Function EndAdminFunctionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is copied from slot 1 before the table is returned, for the same reason
            ' as in the blocking form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as AdminFunctionList: table in slot 0, message in slot 1. Only the action
        ''' string differs, so both must be changed if either operation's name changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BulkActivityFunctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BulkActivityFunctionList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Arguments are listed in signature order, with the message in the second position.
            Dim results() As Object = Me.Invoke("BulkActivityFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginBulkActivityFunctionList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("BulkActivityFunctionList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginBulkActivityFunctionList and mirrors the blocking form's slot handling.
        ''' </summary>
        Public Function EndBulkActivityFunctionList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' AdminDeleteRTI names its target by the strRTI text. The proxy passes that text through
        ''' unchanged, without parsing or checking it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminDeleteRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminDeleteRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strRTI comes second, immediately after the access code, and the array must keep that
            ' position.
            Dim results() As Object = Me.Invoke("AdminDeleteRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminDeleteRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminDeleteRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminDeleteRTI. The message in slot 0 is the only result.
        ''' </summary>
        Public Sub EndAdminDeleteRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' AdminKillSwitch sends no target identifier, only the access code and caller details. It
        ''' gets back only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminKillSwitch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminKillSwitch(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Five values. The ByRef message is second here because there is no data argument
            ' before it.
            Dim results() As Object = Me.Invoke("AdminKillSwitch", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminKillSwitch(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminKillSwitch", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminKillSwitch. Failures of the remote call are rethrown from
        ''' EndInvoke.
        ''' </summary>
        Public Sub EndAdminKillSwitch(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' lngFlagTypeID sits between strRTI and strMessage. The request arrays in both the
        ''' blocking and the Begin forms must keep it in that position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminFlagRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngFlagTypeID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Seven values, matching the declared order: code, item text, flag type, message, then
            ' the three caller details.
            Dim results() As Object = Me.Invoke("AdminFlagRTI", New Object() {strAccessCode, strRTI, lngFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngFlagTypeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminFlagRTI", New Object() {strAccessCode, strRTI, lngFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminFlagRTI.
        ''' </summary>
        Public Sub EndAdminFlagRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' AdminRemoveFlagRTI takes no flag type, unlike AdminFlagRTI. Only the item text selects
        ''' what the service acts on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminRemoveFlagRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminRemoveFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("AdminRemoveFlagRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminRemoveFlagRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminRemoveFlagRTI", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminRemoveFlagRTI. The message is read from slot 0.
        ''' </summary>
        Public Sub EndAdminRemoveFlagRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' lngLocationID comes before strRTI here, which is the reverse of the item-then-number
        ''' order used by AdminFlagRTI and AdminChangeSKU.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminReceiveRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminReceiveRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array keeps the location ahead of the item text so the element order matches the
            ' signature.
            Dim results() As Object = Me.Invoke("AdminReceiveRTI", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminReceiveRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminReceiveRTI", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminReceiveRTI.
        ''' </summary>
        Public Sub EndAdminReceiveRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ticketid is an Integer, 32 bits, while the other numeric identifiers here are Long.
        ''' Values outside the Integer range cannot be passed without changing the signature in all
        ''' three forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketAuthorizeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketAuthorizeSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The ticket number goes second, directly after the access code.
            Dim results() As Object = Me.Invoke("TicketAuthorizeSKU", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginTicketAuthorizeSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketAuthorizeSKU", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginTicketAuthorizeSKU.
        ''' </summary>
        Public Sub EndTicketAuthorizeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' AdminChangeSKU and AdminGroupCommissionRTI have identical parameter lists. Only the
        ''' action string tells them apart, so when one is copied to make another, the name must
        ''' change in the attribute and in all three calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminChangeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminChangeSKU(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Seven values: code, item text, SKU number, message, then the caller details.
            Dim results() As Object = Me.Invoke("AdminChangeSKU", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminChangeSKU(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminChangeSKU", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminChangeSKU.
        ''' </summary>
        Public Sub EndAdminChangeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same inputs as AdminChangeSKU, including lngSKUID, but bound to a separate action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminGroupCommissionRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminGroupCommissionRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same array layout as AdminChangeSKU. Only the first argument to Invoke differs.
            Dim results() As Object = Me.Invoke("AdminGroupCommissionRTI", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminGroupCommissionRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminGroupCommissionRTI", New Object() {strAccessCode, strRTI, lngSKUID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminGroupCommissionRTI.
        ''' </summary>
        Public Sub EndAdminGroupCommissionRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' All movement details are strings, including quantity and date. The proxy does no parsing
        ''' or range checking, so for example a quantity of "12" or a date typed by a user is sent
        ''' exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminPhysicalMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminPhysicalMovement(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eleven values. The seven data fields come before strMessage, and the caller details
            ' follow it, matching the signature.
            Dim results() As Object = Me.Invoke("AdminPhysicalMovement", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The longest Begin signature. The two trailing parameters, callback and asyncState, are
        ''' not part of the request and go straight to BeginInvoke.
        ''' </summary>
        Public Function BeginAdminPhysicalMovement(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminPhysicalMovement", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminPhysicalMovement. The message in slot 0 is the only result.
        ''' </summary>
        Public Sub EndAdminPhysicalMovement(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same parameter list and order as AdminPhysicalMovement, bound to a separate action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminPlannedShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminPlannedShipments(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array layout is identical to the movement call, so a change to either signature
            ' needs the same change here.
            Dim results() As Object = Me.Invoke("AdminPlannedShipments", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminPlannedShipments(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminPlannedShipments", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminPlannedShipments.
        ''' </summary>
        Public Sub EndAdminPlannedShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same eleven-parameter shape as the two operations above. Again only the action string
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AdminFillerReturns", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AdminFillerReturns(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Data fields first, then the message, then the caller details, in declaration order.
            Dim results() As Object = Me.Invoke("AdminFillerReturns", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAdminFillerReturns(ByVal strAccessCode As String, ByVal strFromLocation As String, ByVal strToLocation As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDate As String, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AdminFillerReturns", New Object() {strAccessCode, strFromLocation, strToLocation, strSKU, strQuantity, strDate, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginAdminFillerReturns. It must receive that call's IAsyncResult, and any
        ''' failure from the request surfaces here.
        ''' </summary>
        Public Sub EndAdminFillerReturns(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

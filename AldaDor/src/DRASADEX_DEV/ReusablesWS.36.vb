' Acts as a client proxy for a SOAP web service by inheriting SoapHttpClientProtocol. Every remote
' operation here has a blocking method that calls the inherited Invoke, plus a Begin/End pair that
' runs the same operation through BeginInvoke and EndInvoke. Arguments go to the server as an
' object array in the method's parameter order. Replies come back as an object array holding the
' return value first, when there is one, followed by each ByRef argument in declaration order. The
' blocking and End methods copy those reply slots into the caller's ByRef variables, so strMessage
' and the other ByRef values are both sent and overwritten.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute sets the SOAP action and the request and response namespaces, which must
        ''' match what the service expects or the call is rejected. With Wrapped style the arguments
        ''' become child elements of one element named after the operation. The Begin and End
        ''' methods carry no attribute of their own; Invoke and BeginInvoke find the operation's
        ''' settings through the name string they are given, so that string must equal this method's
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompleteShipmentsDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompleteShipmentsDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array must list the arguments in exactly the signature's order, because the
            ' serializer maps each position to a wrapped request element. strMessage is included,
            ' so whatever text the caller holds is sent as well as received back. If the call
            ' fails or the server returns a SOAP fault, Invoke throws and the assignments below
            ' never run, leaving strMessage unchanged.
            Dim results() As Object = Me.Invoke("CompleteShipmentsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage sits in slot 1 because slot 0 is taken by the function's return value.
            strMessage = CType(results(1),String)
            ' For a reference type like DataTable, CType on a slot holding Nothing returns Nothing
            ' rather than throwing, so callers must check the table before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Only starts the request and returns at once. strMessage is ByVal here because the
        ''' server's text comes back only through EndCompleteShipmentsDuration. The callback, if
        ''' given, runs when the reply arrives, and asyncState is handed back on the IAsyncResult.
        ''' </summary>
        Public Function BeginCompleteShipmentsDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompleteShipmentsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginCompleteShipmentsDuration. EndInvoke blocks until the
        ''' reply is in and rethrows any failure of the call here, before either slot is read.
        ''' </summary>
        Public Function EndCompleteShipmentsDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same five-argument request and the same reply shape as
        ''' CompleteShipmentsDuration, with the table in slot 0 and strMessage in slot 1; only the
        ''' operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompleteShipmentsFrequency", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompleteShipmentsFrequency(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CompleteShipmentsFrequency", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Passing a distinct asyncState lets a caller tell concurrent requests apart in the
        ''' callback, since it travels with the IAsyncResult to EndCompleteShipmentsFrequency.
        ''' </summary>
        Public Function BeginCompleteShipmentsFrequency(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompleteShipmentsFrequency", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' An IAsyncResult from another Begin method would produce a reply of a different shape, so
        ''' the slot indices here hold only when it comes from BeginCompleteShipmentsFrequency.
        ''' </summary>
        Public Function EndCompleteShipmentsFrequency(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Because this is a Sub with no return value, the reply has no result slot, and the ByRef
        ''' strMessage moves to slot 0 instead of slot 1 as in the functions above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSendPushNotification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSendPushNotification(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngTicketHistoryID is boxed as a Long and serialized as a 64-bit integer. Its second
            ' position, between strAccessCode and strMessage, must match the signature.
            Dim results() As Object = Me.Invoke("TicketSendPushNotification", New Object() {strAccessCode, lngTicketHistoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends strMessage along with the other inputs, like the blocking version; the returned
        ''' text arrives only through EndTicketSendPushNotification.
        ''' </summary>
        Public Function BeginTicketSendPushNotification(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSendPushNotification", New Object() {strAccessCode, lngTicketHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0, not slot 1, because no return value occupies the first reply slot for this
        ''' operation.
        ''' </summary>
        Public Sub EndTicketSendPushNotification(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has the same layout as TicketSendPushNotification, with lngTicketID in the second
        ''' position, so strMessage again comes back in slot 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSendPushNotificationByTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSendPushNotificationByTicketID(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TicketSendPushNotificationByTicketID", New Object() {strAccessCode, lngTicketID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is ByVal here; the updated text is read later by
        ''' EndTicketSendPushNotificationByTicketID.
        ''' </summary>
        Public Function BeginTicketSendPushNotificationByTicketID(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSendPushNotificationByTicketID", New Object() {strAccessCode, lngTicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives. If the call failed, EndInvoke throws and strMessage is
        ''' not assigned.
        ''' </summary>
        Public Sub EndTicketSendPushNotificationByTicketID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes only the arguments shared by every operation in this class: strAccessCode first,
        ''' strMessage next, then module, page and user names. The reply holds the table at slot 0
        ''' and strMessage at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CycleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns immediately; the table and message are obtained by passing the returned
        ''' IAsyncResult to EndCycleList.
        ''' </summary>
        Public Function BeginCycleList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two slots as CycleList once EndInvoke has completed without throwing.
        ''' </summary>
        Public Function EndCycleList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' There are two ByRef parameters and no return value, so the reply holds dtRecordDate at
        ''' slot 0 and strMessage at slot 1, in the order they are declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPunchInOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByRef dtRecordDate As Date, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' dtRecordDate is sent with the caller's current value and then replaced by the
            ' server's. As the fifth element, after intInOut, its position follows the signature.
            Dim results() As Object = Me.Invoke("UserPunchInOut", New Object() {strAccessCode, intUserID, strActivity, intInOut, dtRecordDate, intDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' CType unboxes the returned Date. If the slot held Nothing, VB's CType would yield
            ' the default Date instead of throwing, so a missing value shows up as that default
            ' rather than an error.
            dtRecordDate = CType(results(0),Date)
            ' Both ByRef values are assigned only after Invoke returns. An exception from the call
            ' leaves dtRecordDate and strMessage exactly as the caller passed them.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' dtRecordDate is ByVal here. The server's date comes back only through EndUserPunchInOut.
        ''' </summary>
        Public Function BeginUserPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByVal dtRecordDate As Date, ByVal intDeviceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserPunchInOut", New Object() {strAccessCode, intUserID, strActivity, intInOut, dtRecordDate, intDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply slots follow the blocking method's ByRef order, so dtRecordDate is read from
        ''' slot 0 and strMessage from slot 1 here as well.
        ''' </summary>
        Public Sub EndUserPunchInOut(ByVal asyncResult As System.IAsyncResult, ByRef dtRecordDate As Date, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            dtRecordDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Unlike UserPunchInOut, this operation returns a table, which pushes strMessage to slot
        ''' 1. strXCoordinate and strYCoordinate are sent as strings with no parsing or range check
        ''' on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserTodayPunchInOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserTodayPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intDeviceID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Nine arguments in signature order, with intUserID and intDeviceID boxed as Integers
            ' at positions 1 and 2.
            Dim results() As Object = Me.Invoke("UserTodayPunchInOut", New Object() {strAccessCode, intUserID, intDeviceID, strXCoordinate, strYCoordinate, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same nine-argument request without waiting; results are collected by
        ''' EndUserTodayPunchInOut.
        ''' </summary>
        Public Function BeginUserTodayPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intDeviceID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserTodayPunchInOut", New Object() {strAccessCode, intUserID, intDeviceID, strXCoordinate, strYCoordinate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from slot 0 and strMessage from slot 1 after EndInvoke returns.
        ''' </summary>
        Public Function EndUserTodayPunchInOut(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount is ByRef alongside strMessage, so the reply has three slots: the table
        ''' at 0, intTotalRecCount at 1 and strMessage at 2. filterDynamic, sortcolumn and sortdir
        ''' pass through as plain strings; this proxy neither checks nor rewrites them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array has 11 elements, positions 0 to 10, while the reply has 3. For
            ' example, intTotalRecCount is at request position 6 but reply position 1, because the
            ' reply counts only the return value and the ByRef parameters.
            Dim results() As Object = Me.Invoke("CycleGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is taken from its own reply slot, not computed from the returned table's
            ' rows.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount is sent ByVal here; the server's count is only available from
        ''' EndCycleGridView.
        ''' </summary>
        Public Function BeginCycleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three slots as CycleGridView, and assigns both ByRef parameters only
        ''' after EndInvoke returns without throwing.
        ''' </summary>
        Public Function EndCycleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same signature and reply layout as CycleGridView under its own operation name,
        ''' so indices 1 and 2 for intTotalRecCount and strMessage apply unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleGridViewOwnerSubOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CycleGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same eleven elements as the blocking call without waiting for the reply.
        ''' </summary>
        Public Function BeginCycleGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with BeginCycleGridViewOwnerSubOwner so that slots 1 and 2 hold the count
        ''' and message.
        ''' </summary>
        Public Function EndCycleGridViewOwnerSubOwner(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds skucategoryid after sortdir. This moves intTotalRecCount to request position 7, but
        ''' it stays at reply position 1 because inputs that are not ByRef take no reply slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleSKUGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleSKUGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucategoryid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve request elements, with skucategoryid boxed as an Integer at position 6.
            Dim results() As Object = Me.Invoke("CycleSKUGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucategoryid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage go out ByVal; EndCycleSKUGridView returns their server
        ''' values.
        ''' </summary>
        Public Function BeginCycleSKUGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucategoryid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleSKUGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucategoryid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot indices as CycleSKUGridView, since the extra skucategoryid input does
        ''' not appear in the reply.
        ''' </summary>
        Public Function EndCycleSKUGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Carries both ownerid and subownerid, so the request has 13 elements, with
        ''' intTotalRecCount at position 8 and strMessage at position 9. The reply still has only
        ''' the table, the count and the message at 0, 1 and 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleSKUGridViewOwnerSubOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleSKUGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal ownerid As Integer, ByVal subownerid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ownerid and subownerid sit at positions 6 and 7, directly after sortdir, in
            ' signature order.
            Dim results() As Object = Me.Invoke("CycleSKUGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, ownerid, subownerid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the 13-element request and returns at once; the callback, if supplied, fires when
        ''' the reply is ready.
        ''' </summary>
        Public Function BeginCycleSKUGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal ownerid As Integer, ByVal subownerid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleSKUGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, ownerid, subownerid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks on EndInvoke and then reads the count from slot 1 and the message from slot 2, as
        ''' the blocking method does.
        ''' </summary>
        Public Function EndCycleSKUGridViewOwnerSubOwner(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intCycleViewType and strGridFilter are plain inputs before strMessage. strMessage is the
        ''' only ByRef value, so the reply is the table at slot 0 and the message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCycleStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCycleStats(ByVal strAccessCode As String, ByVal intCycleViewType As Integer, ByVal strGridFilter As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("DashboardCycleStats", New Object() {strAccessCode, intCycleViewType, strGridFilter, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent ByVal; the server's text is read by EndDashboardCycleStats.
        ''' </summary>
        Public Function BeginDashboardCycleStats(ByVal strAccessCode As String, ByVal intCycleViewType As Integer, ByVal strGridFilter As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCycleStats", New Object() {strAccessCode, intCycleViewType, strGridFilter, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table and message from the reply once the asynchronous call has finished
        ''' without an exception.
        ''' </summary>
        Public Function EndDashboardCycleStats(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same reply layout as DashboardCycleStats but no view-type argument, so
        ''' strGridFilter directly follows strAccessCode in the six-element request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleProgramStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleProgramStats(ByVal strAccessCode As String, ByVal strGridFilter As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CycleProgramStats", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the six-element request without blocking; pair it with EndCycleProgramStats.
        ''' </summary>
        Public Function BeginCycleProgramStats(ByVal strAccessCode As String, ByVal strGridFilter As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleProgramStats", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 holds strMessage and slot 0 the table, as in the blocking method.
        ''' </summary>
        Public Function EndCycleProgramStats(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has exactly the same parameter list as CycleProgramStats. Apart from the operation name
        ''' and SOAP action, nothing on this side tells the two calls apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleProgramStatsOwnerSubOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleProgramStatsOwnerSubOwner(ByVal strAccessCode As String, ByVal strGridFilter As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CycleProgramStatsOwnerSubOwner", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns an IAsyncResult that must be passed to EndCycleProgramStatsOwnerSubOwner to get
        ''' the table and message.
        ''' </summary>
        Public Function BeginCycleProgramStatsOwnerSubOwner(ByVal strAccessCode As String, ByVal strGridFilter As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleProgramStatsOwnerSubOwner", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives, rethrows any failure of the call, then copies strMessage
        ''' from slot 1 and returns the table from slot 0.
        ''' </summary>
        Public Function EndCycleProgramStatsOwnerSubOwner(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

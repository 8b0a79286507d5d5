' Sends named SOAP operations (dealer dashboard queries, shipment statistics, ticket push
' notifications, cycle lists and grids, and user punch-in/out records) to a remote service and
' returns the replies to the caller. Each operation has a blocking method and a Begin/End pair for
' asynchronous use. Each method packs its arguments into an object array, in the order of its own
' parameter list, and passes that array with the operation name to the inherited Invoke or
' BeginInvoke. The reply is an object array: the return value comes first when there is one, then
' the ByRef values in declaration order. Every operation sends an access code plus module, page
' and user names, and hands back a strMessage value.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDealer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDealer(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The caller's current strMessage is sent along with the other values, because a ByRef
            ' parameter travels in both directions in a wrapped request. Invoke matches array
            ' positions to this method's parameters, so reordering the entries would pair each
            ' value with the wrong element.
            Dim results() As Object = Me.Invoke("DashboardDealer", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' results(0) holds the DataTable return value, so the first ByRef value, strMessage,
            ' sits at index 1. If that slot is Nothing, CType to String yields Nothing rather than
            ' failing.
            strMessage = CType(results(1),String)
            ' If the reply carries no table, CType returns Nothing and the caller receives Nothing
            ' instead of an empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardDealer(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same request is started without blocking. strMessage is ByVal here because
            ' nothing can come back until EndDashboardDealer is called with the returned
            ' IAsyncResult, which is the only handle to the pending reply.
            Return Me.BeginInvoke("DashboardDealer", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardDealer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the request started by BeginDashboardDealer to finish. Any error
            ' from that call is raised here, not in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout is the same as in the blocking method: index 1 is the message and
            ' index 0 is the table, because the return value always comes first.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDealerPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDealerPercentage(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request has the same shape and order as DashboardDealer. Only the operation name
            ' differs, and that name must equal this method's name so that Invoke can find its
            ' SOAP metadata on the class.
            Dim results() As Object = Me.Invoke("DashboardDealerPercentage", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' This method also has one ByRef parameter after a return value, so the message is
            ' read from index 1.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing, exactly as in DashboardDealer.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardDealerPercentage(ByVal strAccessCode As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed by value only to fill its position in the request. The reply
            ' message is obtained from EndDashboardDealerPercentage.
            Return Me.BeginInvoke("DashboardDealerPercentage", New Object() {strAccessCode, strSKUID, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardDealerPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This must receive the IAsyncResult from BeginDashboardDealerPercentage. Pairing it
            ' with a result from another Begin method would read a reply with a different shape.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDealerGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDealerGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strName As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fifteen values are sent in the same order as the fifteen parameters. intStartRec and
            ' intEndRec bound the requested record range, and the filter and sort strings are
            ' passed through unchanged. intTotalRecCount is sent with whatever value the caller
            ' holds, even though the reply replaces it.
            Dim results() As Object = Me.Invoke("DashboardDealerGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strSKUID, strLocationID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With a return value and two ByRef parameters, the reply has three slots: 0 is the
            ' table, 1 is the total count and 2 is the message. CType of a Nothing slot to Integer
            ' gives 0, so a missing count reads as zero instead of raising an error.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count because strMessage is declared after
            ' intTotalRecCount in the parameter list.
            strMessage = CType(results(2),String)
            ' The table may hold only the requested slice of rows, while intTotalRecCount carries
            ' the overall figure reported by the service.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardDealerGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strName As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage become ByVal inputs here. The count and message that
            ' the service produces can only be read through EndDashboardDealerGrid.
            Return Me.BeginInvoke("DashboardDealerGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strSKUID, strLocationID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardDealerGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginDashboardDealerGrid, so that the reply has the
            ' three-slot layout read below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Whatever count the caller passed to the Begin call is overwritten. For example, if
            ' the reply reports 250, intTotalRecCount becomes 250.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 holds the message, matching the order used in the blocking
            ' DashboardDealerGrid.
            strMessage = CType(results(2),String)
            ' The table is read last, but it sits at index 0 because the return value leads the
            ' reply array.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompleteShipmentsDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompleteShipmentsDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, the message and the three naming values are sent. There are no
            ' filter, paging or ID arguments for this operation.
            Dim results() As Object = Me.Invoke("CompleteShipmentsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' One ByRef parameter follows the return value, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' A reply without a table yields Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCompleteShipmentsDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage fills its request position only. Call EndCompleteShipmentsDuration with
            ' the returned handle to read the reply.
            Return Me.BeginInvoke("CompleteShipmentsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCompleteShipmentsDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This blocks until the matching Begin request finishes and raises any error from the
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompleteShipmentsFrequency", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompleteShipmentsFrequency(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request shape matches CompleteShipmentsDuration exactly; only the operation name
            ' sent to Invoke differs.
            Dim results() As Object = Me.Invoke("CompleteShipmentsFrequency", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the DataTable return at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCompleteShipmentsFrequency(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the call asynchronously. The IAsyncResult must be passed to
            ' EndCompleteShipmentsFrequency.
            Return Me.BeginInvoke("CompleteShipmentsFrequency", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCompleteShipmentsFrequency(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Errors from the asynchronous call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSendPushNotification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSendPushNotification(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngTicketHistoryID is sent as a Long in the second position. The caller's strMessage
            ' is sent too, since it is ByRef.
            Dim results() As Object = Me.Invoke("TicketSendPushNotification", New Object() {strAccessCode, lngTicketHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' This operation has no return value, so the reply array starts directly with the
            ' ByRef values and strMessage sits at index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketSendPushNotification(ByVal strAccessCode As String, ByVal lngTicketHistoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal here. The service's message is read by
            ' EndTicketSendPushNotification.
            Return Me.BeginInvoke("TicketSendPushNotification", New Object() {strAccessCode, lngTicketHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketSendPushNotification(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' This waits for the request started by BeginTicketSendPushNotification and raises any
            ' error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking Sub, there is no return slot, so index 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSendPushNotificationByTicketID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSendPushNotificationByTicketID(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The request differs from TicketSendPushNotification only in the operation name and
            ' in sending lngTicketID instead of lngTicketHistoryID in the second position.
            Dim results() As Object = Me.Invoke("TicketSendPushNotificationByTicketID", New Object() {strAccessCode, lngTicketID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the single ByRef message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketSendPushNotificationByTicketID(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the call without blocking. The message comes back only through
            ' EndTicketSendPushNotificationByTicketID.
            Return Me.BeginInvoke("TicketSendPushNotificationByTicketID", New Object() {strAccessCode, lngTicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketSendPushNotificationByTicketID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The handle must come from BeginTicketSendPushNotificationByTicketID.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 0 because this operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, the message and the naming values are sent. No filter or range
            ' arguments are involved.
            Dim results() As Object = Me.Invoke("CycleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable occupies index 0, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the call. The matching EndCycleList call returns the table and the
            ' message.
            Return Me.BeginInvoke("CycleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any error from the asynchronous call is raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPunchInOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByRef dtRecordDate As Date, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' dtRecordDate is ByRef and is sent with the caller's value. intUserID, strActivity,
            ' intInOut and intDeviceID go in the order the parameters are declared.
            Dim results() As Object = Me.Invoke("UserPunchInOut", New Object() {strAccessCode, intUserID, strActivity, intInOut, dtRecordDate, intDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub, so the first ByRef parameter, dtRecordDate, is at index 0. CType of a
            ' Nothing slot to Date gives the default Date value rather than an error.
            dtRecordDate = CType(results(0),Date)
            ' strMessage is the second ByRef parameter, so it follows the date at index 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByVal dtRecordDate As Date, ByVal intDeviceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' dtRecordDate and strMessage are ByVal inputs here. Both updated values are returned
            ' only through EndUserPunchInOut.
            Return Me.BeginInvoke("UserPunchInOut", New Object() {strAccessCode, intUserID, strActivity, intInOut, dtRecordDate, intDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserPunchInOut(ByVal asyncResult As System.IAsyncResult, ByRef dtRecordDate As Date, ByRef strMessage As String)
            ' The handle must come from BeginUserPunchInOut, so that the reply holds a date and
            ' then a message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The date is read from index 0 because this operation has no return value ahead of
            ' it.
            dtRecordDate = CType(results(0),Date)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserTodayPunchInOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserTodayPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intDeviceID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The coordinate strings are sent as they are. They are not parsed or checked before
            ' the request.
            Dim results() As Object = Me.Invoke("UserTodayPunchInOut", New Object() {strAccessCode, intUserID, intDeviceID, strXCoordinate, strYCoordinate, strMessage, strModuleName, strPageName, strUserName})
            ' The only ByRef parameter follows the DataTable return, so it is read from index 1.
            strMessage = CType(results(1),String)
            ' A missing table gives Nothing, as in the other table-returning calls.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserTodayPunchInOut(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal intDeviceID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the call. The table and message are collected with
            ' EndUserTodayPunchInOut.
            Return Me.BeginInvoke("UserTodayPunchInOut", New Object() {strAccessCode, intUserID, intDeviceID, strXCoordinate, strYCoordinate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserTodayPunchInOut(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' This blocks until the request finishes and raises any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eleven values are sent in parameter order. The range, filter and sort arguments are
            ' sent as in DashboardDealerGrid, but without the SKU, location, name or category
            ' values.
            Dim results() As Object = Me.Invoke("CycleGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply uses the same three-slot layout as the other grid calls: the table at 0,
            ' the count at 1 and the message at 2.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count, following the declaration order of the two ByRef
            ' parameters.
            strMessage = CType(results(2),String)
            ' The table is returned as it arrives; it may be Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are passed by value only to fill their request positions.
            Return Me.BeginInvoke("CycleGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The handle must come from BeginCycleGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing count becomes 0 through CType, just as in the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleGridViewOwnerSubOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request has the same shape and order as CycleGridView. Only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("CycleGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the total count and index 2 is the message, matching the ByRef order.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable return value is taken from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This starts the call. EndCycleGridViewOwnerSubOwner returns the count and the
            ' message.
            Return Me.BeginInvoke("CycleGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleGridViewOwnerSubOwner(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Any error from the asynchronous call is raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleSKUGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleSKUGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucategoryid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' skucategoryid is inserted before intTotalRecCount in the request. Because only the
            ' return value and ByRef parameters come back, the reply layout stays the same as
            ' CycleGridView's.
            Dim results() As Object = Me.Invoke("CycleSKUGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucategoryid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The extra input does not shift the reply, so the count is still at index 1.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleSKUGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucategoryid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' skucategoryid keeps its position between sortdir and intTotalRecCount, matching the
            ' blocking call.
            Return Me.BeginInvoke("CycleSKUGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucategoryid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleSKUGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The handle must come from BeginCycleSKUGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1, as in the blocking version.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleSKUGridViewOwnerSubOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleSKUGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal ownerid As Integer, ByVal subownerid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ownerid and subownerid are sent in place of the single skucategoryid used by
            ' CycleSKUGridView, which gives thirteen values in parameter order.
            Dim results() As Object = Me.Invoke("CycleSKUGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, ownerid, subownerid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two extra inputs still leave the reply at three slots, so the count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2, after the count.
            strMessage = CType(results(2),String)
            ' The table at index 0 is returned, or Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

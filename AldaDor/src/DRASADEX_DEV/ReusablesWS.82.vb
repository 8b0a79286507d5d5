' Calls a SOAP web service that works with tickets and surveys. Each operation has a blocking call
' and a Begin/End pair for asynchronous use. The blocking method passes its arguments to the
' inherited Invoke and reads the returned object array. The Begin method sends the same argument
' array through BeginInvoke and returns an IAsyncResult. The caller must later pass that
' IAsyncResult to the matching End method, which reads the array from EndInvoke at the same
' positions. Every call uses the same inherited client settings of this instance and
' document/literal wrapped messages in the tempuri.org namespace.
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
        Inherits Global.System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginTicketCategoriesInternalList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking. The operation name must match a web method of this
            ' proxy type, because BeginInvoke takes the message shape from that method's metadata.
            ' The five values are sent in that method's parameter order.
            Return Me.BeginInvoke("TicketCategoriesInternalList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketCategoriesInternalList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' If the call failed, the exception surfaces here when EndInvoke runs, not at Begin
            ' time. Make sure this End call happens even when only the error matters.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The return value comes first in the array, followed by the out values in signature
            ' order. With one ByRef string, the message is at index 1.
            strMessage = CType(results(1),String)
            ' CType on a missing result gives Nothing rather than an empty table, so callers
            ' should test for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketDetails(ByVal strAccessCode As String, ByVal TicketId As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives, and a SOAP fault is raised as an
            ' exception. strMessage is ByRef, so its current value goes out in position 4 and is
            ' replaced from the reply.
            Dim results() As Object = Me.Invoke("TicketDetails", New Object() {strAccessCode, TicketId, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' For a function, results(0) holds the return value. The single ByRef argument
            ' therefore lands at index 1.
            strMessage = CType(results(1),String)
            ' The DataSet is returned as the server sent it. CType returns Nothing if the reply
            ' has no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketDetails(ByVal strAccessCode As String, ByVal TicketId As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' In the Begin form, strMessage is ByVal but still occupies position 4 of the array.
            ' The array must line up with the parameter list of the synchronous TicketDetails, not
            ' with this signature.
            Return Me.BeginInvoke("TicketDetails", New Object() {strAccessCode, TicketId, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Call this with the IAsyncResult from BeginTicketDetails. An IAsyncResult from
            ' another operation would be read with the wrong layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the synchronous TicketDetails: DataSet at index 0 and the message
            ' at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddTicketComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddTicketComment(ByVal strAccessCode As String, ByVal comment As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' tickethistoryid is sent with whatever value the caller holds, then overwritten by
            ' the reply. For example, 0 goes out and the id from the server comes back.
            Dim results() As Object = Me.Invoke("AddTicketComment", New Object() {strAccessCode, comment, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so the out values start at index 0 in signature order.
            ' tickethistoryid comes before strMessage in the parameter list, so it is at 0. If the
            ' value is missing, CType turns Nothing into 0.
            tickethistoryid = CType(results(0),Integer)
            ' strMessage is the second ByRef parameter, so it sits at index 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAddTicketComment(ByVal strAccessCode As String, ByVal comment As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both ByRef values of the synchronous form are taken ByVal here. They are still sent
            ' in positions 5 and 6 so the array keeps the synchronous layout.
            Return Me.BeginInvoke("AddTicketComment", New Object() {strAccessCode, comment, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAddTicketComment(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            ' The two ByRef parameters receive what the blocking AddTicketComment would have
            ' returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same order as the synchronous form: the history id at index 0 and the message at
            ' index 1. Swapping these would make the Integer cast fail on a text message.
            tickethistoryid = CType(results(0),Integer)
            ' A missing message stays Nothing here, not an empty string.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketCreatePurchaseOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketCreatePurchaseOrder(ByVal strAccessCode As String, ByVal ticketid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This operation sends no ticket-type argument, unlike most ticket calls here. The
            ' array has six entries to match the signature.
            Dim results() As Object = Me.Invoke("TicketCreatePurchaseOrder", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only out value and there is no return value, so it is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketCreatePurchaseOrder(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent in position 3, mirroring the synchronous form's layout.
            Return Me.BeginInvoke("TicketCreatePurchaseOrder", New Object() {strAccessCode, ticketid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketCreatePurchaseOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginTicketCreatePurchaseOrder. Any service failure is thrown from
            ' EndInvoke at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 0, as in the blocking call.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketClose", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketClose(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strComment As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The comment text travels alongside the close request. The server reports the
            ' resulting history id back through tickethistoryid.
            Dim results() As Object = Me.Invoke("TicketClose", New Object() {strAccessCode, ticketid, strTicketType, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' The id is first among the out values because it precedes strMessage in the
            ' signature. If the reply has no id, the value becomes 0.
            tickethistoryid = CType(results(0),Integer)
            ' The message is second among the out values.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketClose(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strComment As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Positions 5 and 6 carry the ByRef values of the synchronous TicketClose.
            Return Me.BeginInvoke("TicketClose", New Object() {strAccessCode, ticketid, strTicketType, strComment, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketClose(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            ' EndInvoke returns the same array layout that Invoke returns for TicketClose.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The history id is at index 0 and the message is at index 1.
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketMarkInProcess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketMarkInProcess(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This call has only one out value, strMessage, in position 4 of the request.
            Dim results() As Object = Me.Invoke("TicketMarkInProcess", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value and a single ByRef, the message is results(0).
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketMarkInProcess(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The arguments are sent in the synchronous order. The message in position 4 is sent
            ' even though nothing is read back until End.
            Return Me.BeginInvoke("TicketMarkInProcess", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketMarkInProcess(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Throws here if the asynchronous call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketNewSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketNewSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByRef intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intSKUID is both sent and received. Whatever the caller passes is replaced by the
            ' SKU id from the reply.
            Dim results() As Object = Me.Invoke("TicketNewSKU", New Object() {strAccessCode, ticketid, intSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' As the first ByRef parameter, the SKU id is at index 0. A missing value becomes 0
            ' through CType.
            intSKUID = CType(results(0),Integer)
            ' The message follows at index 1.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketNewSKU(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Position 3 carries the incoming intSKUID so the array matches the synchronous
            ' TicketNewSKU.
            Return Me.BeginInvoke("TicketNewSKU", New Object() {strAccessCode, ticketid, intSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketNewSKU(ByVal asyncResult As System.IAsyncResult, ByRef intSKUID As Integer, ByRef strMessage As String)
            ' Read the SKU id only after this returns. No value is available at Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the SKU id, as in the blocking call.
            intSKUID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketDeclineTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketDeclineTicket(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This call has the same seven-argument shape as TicketMarkInProcess. Only the
            ' operation name and SOAPAction differ.
            Dim results() As Object = Me.Invoke("TicketDeclineTicket", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' The single out value is the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketDeclineTicket(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name selects the server action, so this string must match the method
            ' that carries the SOAPAction attribute.
            Return Me.BeginInvoke("TicketDeclineTicket", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketDeclineTicket(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginTicketDeclineTicket. A SOAP fault surfaces here as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketReOpen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketReOpen(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef tickethistoryid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' tickethistoryid is sent in position 3 and comes back with the id the server
            ' produces.
            Dim results() As Object = Me.Invoke("TicketReOpen", New Object() {strAccessCode, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName})
            ' The history id is read first because it precedes strMessage among the ByRef
            ' parameters.
            tickethistoryid = CType(results(0),Integer)
            ' The message is at index 1 after the history id.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketReOpen(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal tickethistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both ByRef values of the synchronous form are passed ByVal here, in positions 3 and
            ' 4.
            Return Me.BeginInvoke("TicketReOpen", New Object() {strAccessCode, ticketid, strTicketType, tickethistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketReOpen(ByVal asyncResult As System.IAsyncResult, ByRef tickethistoryid As Integer, ByRef strMessage As String)
            ' EndInvoke returns the out values in the synchronous TicketReOpen order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The history id is at index 0 and the message is at index 1, the same pair as
            ' TicketClose.
            tickethistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SurveyQuestions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SurveyQuestions(ByVal strAccessCode As String, ByVal TicketID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This takes TicketID and returns a DataTable. The message travels in position 2 of
            ' the request.
            Dim results() As Object = Me.Invoke("SurveyQuestions", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable is the return value at index 0, so the message is at 1.
            strMessage = CType(results(1),String)
            ' If the reply has no table, CType yields Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSurveyQuestions(ByVal strAccessCode As String, ByVal TicketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent in position 2, matching the synchronous SurveyQuestions layout.
            Return Me.BeginInvoke("SurveyQuestions", New Object() {strAccessCode, TicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSurveyQuestions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Call this after the Begin call completes, or it blocks until the reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positions as the blocking form: the message at index 1.
            strMessage = CType(results(1),String)
            ' The table is returned as received. Callers must handle Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveSurvey", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveSurvey(ByVal strAccessCode As String, ByVal TicketID As Integer, ByVal Questions As String, ByVal Answers As String, ByVal Comment As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Questions and Answers are single strings passed through unchanged. Any pairing or
            ' delimiting of several items is left to the caller and the service.
            Dim results() As Object = Me.Invoke("SaveSurvey", New Object() {strAccessCode, TicketID, Questions, Answers, Comment, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only out value, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveSurvey(ByVal strAccessCode As String, ByVal TicketID As Integer, ByVal Questions As String, ByVal Answers As String, ByVal Comment As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' There are nine request values in the synchronous order, with the message in position
            ' 5.
            Return Me.BeginInvoke("SaveSurvey", New Object() {strAccessCode, TicketID, Questions, Answers, Comment, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveSurvey(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginSaveSurvey. Whether the survey was stored can only be judged
            ' after this returns or throws.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message, as in SaveSurvey.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTicketAttachmentById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTicketAttachmentById(ByVal strAccessCode As String, ByVal AttachmentID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This looks up an attachment by its own id, not by ticket id, and returns its data as
            ' a DataTable.
            Dim results() As Object = Me.Invoke("GetTicketAttachmentById", New Object() {strAccessCode, AttachmentID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable at index 0 is the return value, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTicketAttachmentById(ByVal strAccessCode As String, ByVal AttachmentID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request layout matches GetTicketAttachmentById, with the message in position 2.
            Return Me.BeginInvoke("GetTicketAttachmentById", New Object() {strAccessCode, AttachmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTicketAttachmentById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply is unpacked exactly as in the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is at index 0. It may be Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketAssignUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketAssignUser(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' assigneduserid is an Integer sent ByVal. Only the message comes back.
            Dim results() As Object = Me.Invoke("TicketAssignUser", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName})
            ' The single out value is the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketAssignUser(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The eight values follow the synchronous TicketAssignUser order.
            Return Me.BeginInvoke("TicketAssignUser", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketAssignUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginTicketAssignUser. Failures are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketApprove", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketApprove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal isapproved As Boolean, ByVal strEstimatedDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This call sends a Boolean decision and a date as a string, with no ticket type. The
            ' date text is passed unparsed, so its format is whatever the service accepts.
            Dim results() As Object = Me.Invoke("TicketApprove", New Object() {strAccessCode, ticketid, isapproved, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 because this Sub has one ByRef.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketApprove(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal isapproved As Boolean, ByVal strEstimatedDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' isapproved is sent as a Boolean in position 2, as in the synchronous TicketApprove.
            Return Me.BeginInvoke("TicketApprove", New Object() {strAccessCode, ticketid, isapproved, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketApprove(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginTicketApprove. The outcome text is set only after EndInvoke
            ' succeeds.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketChangeDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketChangeDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The signature is identical to TicketChangeEstimatedDate, but the operation name
            ' differs, so the server handles the two as separate actions.
            Dim results() As Object = Me.Invoke("TicketChangeDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes back at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketChangeDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string is what separates this request from the
            ' TicketChangeEstimatedDate one with the same arguments.
            Return Me.BeginInvoke("TicketChangeDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketChangeDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginTicketChangeDate.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketChangeEstimatedDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketChangeEstimatedDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' This sends the same eight values as TicketChangeDate but to the
            ' TicketChangeEstimatedDate operation.
            Dim results() As Object = Me.Invoke("TicketChangeEstimatedDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName})
            ' The single ByRef message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketChangeEstimatedDate(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strEstimatedDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the synchronous TicketChangeEstimatedDate, with
            ' strEstimatedDate in position 3.
            Return Me.BeginInvoke("TicketChangeEstimatedDate", New Object() {strAccessCode, ticketid, strTicketType, strEstimatedDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketChangeEstimatedDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginTicketChangeEstimatedDate. Any service failure is raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0, the same as in the blocking form.
            strMessage = CType(results(0),String)
        End Sub
    End Class
    
End Namespace

' Client-side calls to a remote SOAP web service covering wave tickets, ticket attachments and
' comments, crate and tire records, and company settings. Each operation is offered two ways: a
' blocking method built on Invoke, and a Begin/End pair that splits the same call across
' BeginInvoke and EndInvoke. Every method packs its arguments into an object array in the
' operation's parameter order, and the SoapHttpClientProtocol base class serializes them as
' document/literal wrapped SOAP. The reply comes back as an object array with the return value
' first, when there is one, followed by each ByRef value in declaration order. Every operation
' sends an access code plus module, page and user names and reports a message back through
' strMessage. An End method must receive the IAsyncResult returned by its matching Begin method.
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
        ''' Starts the WaveTickets_Users call without blocking the caller. strMessage is only sent
        ''' here; its reply value is read later by EndWaveTickets_Users. The callback runs when the
        ''' response arrives, and asyncState is carried on the returned IAsyncResult for the
        ''' caller's own use.
        ''' </summary>
        Public Function BeginWaveTickets_Users(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string names the SOAP operation to run. The array order becomes the order of the
            ' request's child elements, so it must match the operation's parameter list exactly.
            Return Me.BeginInvoke("WaveTickets_Users", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginWaveTickets_Users. It waits for the reply if it has not
        ''' arrived yet, and any SOAP fault or transport error from the call is raised here, not in
        ''' the Begin method.
        ''' </summary>
        Public Function EndWaveTickets_Users(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array has the return value at index 0, followed by each output parameter
            ' in order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage sits at index 1 because index 0 holds the return value. For a reply of
            ' {table, message}, the message overwrites the caller's variable and the table is
            ' returned.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Blocking form of WaveTickets_UserRates. The attribute makes this a document/literal
        ''' wrapped operation, so the request and the response are each wrapped in one element named
        ''' after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_UserRates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_UserRates(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage travels with the request as well as coming back, because a ByRef
            ' parameter is both an input and an output on the wire.
            Dim results() As Object = Me.Invoke("WaveTickets_UserRates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read before the return value is cast, so the caller's variable is
            ' updated even if the DataTable cast below then fails.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of WaveTickets_UserRates. It sends the same five values in the same
        ''' order as the blocking method, so both forms reach the service with identical requests.
        ''' </summary>
        Public Function BeginWaveTickets_UserRates(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_UserRates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginWaveTickets_UserRates. It returns the rates
        ''' table and writes the reply message into strMessage.
        ''' </summary>
        Public Function EndWaveTickets_UserRates(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends all of a ticket's fields in one call. lngTicketID and lngTicketHistoryID are both
        ''' sent and replaced by the values the service returns, so callers read the resulting IDs
        ''' from their own variables afterward.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Save", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_Save(ByVal strAccessCode As String, ByRef lngTicketID As Long, ByRef lngTicketHistoryID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal lngDevelopmentMethodID As Long, ByVal strReference As String, ByVal strDescription As String, ByVal lngClientPriority As Long, ByVal strRequestBy As String, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByVal lngProjectID As Long, ByVal lngAssignedUserID As Long, ByVal lngWavePriority As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array order must match the Begin method's array and the operation's parameter
            ' order. Reordering any entry would silently send values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("WaveTickets_Save", New Object() {strAccessCode, lngTicketID, lngTicketHistoryID, lngLocationID, lngTicketCategoryID, lngDevelopmentMethodID, strReference, strDescription, lngClientPriority, strRequestBy, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, lngProjectID, lngAssignedUserID, lngWavePriority, strMessage, strModuleName, strPageName, strUserName})
            ' This Sub has no return value, so the reply starts with the first ByRef parameter and
            ' has the form {ticket ID, history ID, message}. A reply of {42, 7, message} sets
            ' lngTicketID to 42 and lngTicketHistoryID to 7. A missing value cast with CType to
            ' Long becomes 0.
            lngTicketID = CType(results(0), Long)
            lngTicketHistoryID = CType(results(1), Long)
            strMessage = CType(results(2), String)
        End Sub
        
        ''' <summary>
        ''' Starts WaveTickets_Save asynchronously. Here the two IDs and strMessage are plain
        ''' inputs; their returned values only reach the caller through EndWaveTickets_Save.
        ''' </summary>
        Public Function BeginWaveTickets_Save(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal lngTicketHistoryID As Long, ByVal lngLocationID As Long, ByVal lngTicketCategoryID As Long, ByVal lngDevelopmentMethodID As Long, ByVal strReference As String, ByVal strDescription As String, ByVal lngClientPriority As Long, ByVal strRequestBy As String, ByVal lngApplicationID As Long, ByVal strAppVersion As String, ByVal lngWebBrowserID As Long, ByVal strWebBrowserVersion As String, ByVal lngProjectID As Long, ByVal lngAssignedUserID As Long, ByVal lngWavePriority As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Save", New Object() {strAccessCode, lngTicketID, lngTicketHistoryID, lngLocationID, lngTicketCategoryID, lngDevelopmentMethodID, strReference, strDescription, lngClientPriority, strRequestBy, lngApplicationID, strAppVersion, lngWebBrowserID, strWebBrowserVersion, lngProjectID, lngAssignedUserID, lngWavePriority, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three-element reply as the blocking WaveTickets_Save and writes the
        ''' values into the caller's variables in the same order.
        ''' </summary>
        Public Sub EndWaveTickets_Save(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketID As Long, ByRef lngTicketHistoryID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngTicketID = CType(results(0), Long)
            lngTicketHistoryID = CType(results(1), Long)
            strMessage = CType(results(2), String)
        End Sub
        
        ''' <summary>
        ''' Records an attachment against a ticket history entry. Only the file name and a path
        ''' string are sent, never file content, so the file itself must be stored by some other
        ''' means.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_SaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' tickethistoryid is a Long, matching the history ID type returned by
            ' WaveTickets_Save, so that value can be passed straight through.
            Dim results() As Object = Me.Invoke("WaveTickets_SaveAttachment", New Object() {strAccessCode, tickethistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only output of this Sub, so it is at index 0 of the reply.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Starts WaveTickets_SaveAttachment asynchronously with the same eight values as the
        ''' blocking method.
        ''' </summary>
        Public Function BeginWaveTickets_SaveAttachment(ByVal strAccessCode As String, ByVal tickethistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_SaveAttachment", New Object() {strAccessCode, tickethistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes WaveTickets_SaveAttachment. The only result is the message, read from index 0.
        ''' </summary>
        Public Sub EndWaveTickets_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Fetches one ticket as a DataSet, which can hold several related tables, unlike the
        ''' single DataTable returned by the other reads. WaveTicketID is an Integer, so IDs above
        ''' Integer.MaxValue cannot be requested, even though the save methods use Long IDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_Detail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveTickets_Detail(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The ticket ID is sent as the second element, between the access code and the
            ' message.
            Dim results() As Object = Me.Invoke("WaveTickets_Detail", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 and the DataSet at index 0, the same layout as the other
            ' functions that have a single ByRef parameter.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts WaveTickets_Detail asynchronously; the result is collected with
        ''' EndWaveTickets_Detail.
        ''' </summary>
        Public Function BeginWaveTickets_Detail(ByVal strAccessCode As String, ByVal WaveTicketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_Detail", New Object() {strAccessCode, WaveTicketID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginWaveTickets_Detail. It waits if the reply has
        ''' not yet arrived.
        ''' </summary>
        Public Function EndWaveTickets_Detail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends a public comment and private notes for one ticket in a single call. The service
        ''' can return two separate history IDs through intTicketHistoryID and
        ''' intPrivateTicketHistoryID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveTickets_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub WaveTickets_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal strPrivateNotes As String, ByVal intTicketID As Integer, ByRef intTicketHistoryID As Integer, ByRef intPrivateTicketHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The two history IDs are sent with their current values too, since ByRef parameters
            ' travel in both directions.
            Dim results() As Object = Me.Invoke("WaveTickets_AddComment", New Object() {strAccessCode, strComment, strPrivateNotes, intTicketID, intTicketHistoryID, intPrivateTicketHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply has the form {history ID, private history ID, message}. A reply of {15,
            ' 16, message} sets the two IDs to 15 and 16.
            intTicketHistoryID = CType(results(0), Integer)
            intPrivateTicketHistoryID = CType(results(1), Integer)
            strMessage = CType(results(2), String)
        End Sub
        
        ''' <summary>
        ''' Starts WaveTickets_AddComment asynchronously. The ByVal history IDs here only fill the
        ''' request; the returned IDs come from EndWaveTickets_AddComment.
        ''' </summary>
        Public Function BeginWaveTickets_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal strPrivateNotes As String, ByVal intTicketID As Integer, ByVal intTicketHistoryID As Integer, ByVal intPrivateTicketHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveTickets_AddComment", New Object() {strAccessCode, strComment, strPrivateNotes, intTicketID, intTicketHistoryID, intPrivateTicketHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-element reply as the blocking WaveTickets_AddComment, in the same
        ''' order.
        ''' </summary>
        Public Sub EndWaveTickets_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intTicketHistoryID As Integer, ByRef intPrivateTicketHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTicketHistoryID = CType(results(0), Integer)
            intPrivateTicketHistoryID = CType(results(1), Integer)
            strMessage = CType(results(2), String)
        End Sub
        
        ''' <summary>
        ''' Looks up a record by intId, with intType sent alongside. This client does not interpret
        ''' intType; the service decides what it means.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEcrateById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEcrateById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intId and intType are sent as the second and third elements, ahead of the message.
            Dim results() As Object = Me.Invoke("GetEcrateById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName})
            ' Table at index 0 and message at index 1, the same layout as the other single-table
            ' reads.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts GetEcrateById asynchronously with the same arguments as the blocking method.
        ''' </summary>
        Public Function BeginGetEcrateById(ByVal strAccessCode As String, ByVal intId As Integer, ByVal intType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEcrateById", New Object() {strAccessCode, intId, intType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetEcrateById, writing the message and returning the table.
        ''' </summary>
        Public Function EndGetEcrateById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Updates a record by intID. strDATE_SHIPPED is typed Date despite its prefix. Both dates
        ''' are non-nullable, so an unset Date is sent as Date's default value rather than left out
        ''' of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ECrateUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ECrateUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The message is placed between the record fields and the module, page and user names,
            ' and the array must keep that position.
            Dim results() As Object = Me.Invoke("ECrateUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub whose only output is the message, so it is at index 0.
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Starts ECrateUpdate asynchronously, sending the twelve values in the same order as the
        ''' blocking method.
        ''' </summary>
        Public Function BeginECrateUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ECrateUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ECrateUpdate. The only result is the message.
        ''' </summary>
        Public Sub EndECrateUpdate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Takes exactly the same parameter list as ECrateUpdate and differs only in the operation
        ''' name sent, so a change to one signature usually has to be mirrored in the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TiresUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Apart from the operation name, this array is element for element the same as
            ' ECrateUpdate's.
            Dim results() As Object = Me.Invoke("TiresUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Starts TiresUpdate asynchronously; pair it with EndTiresUpdate.
        ''' </summary>
        Public Function BeginTiresUpdate(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strDATE_SHIPPED As Date, ByVal DATE_RETURNED As Date, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strLOCATION_RETURNED As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresUpdate", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strDATE_SHIPPED, DATE_RETURNED, strPALLET_DISPOSITION, strSYSTEM_TYPE, strLOCATION_RETURNED, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes TiresUpdate, reading the message from index 0.
        ''' </summary>
        Public Sub EndTiresUpdate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0), String)
        End Sub
        
        ''' <summary>
        ''' Reads the settings as one DataTable. Apart from the access code and the caller details,
        ''' it takes no key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanySettingsDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySettingsDetail(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only five values are sent, the smallest request in this class besides the user
            ' reads.
            Dim results() As Object = Me.Invoke("CompanySettingsDetail", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Message at index 1 and table at index 0.
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CompanySettingsDetail asynchronously.
        ''' </summary>
        Public Function BeginCompanySettingsDetail(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanySettingsDetail", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes CompanySettingsDetail, writing the message and returning the settings table.
        ''' </summary>
        Public Function EndCompanySettingsDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1), String)
            Return CType(results(0), System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves every company setting in one call, so callers must supply all values, not just the
        ''' ones that changed. The Nullable Integer parameters marked IsNullable are sent as nil
        ''' elements when they are Nothing, which lets the service tell "no value" apart from zero.
        ''' Plain Integer and Boolean parameters are always sent with a value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanySettingsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompanySettingsSave(ByVal strAccessCode As String, ByVal bolHasHelpIcon As Boolean, ByVal bolHasOrderCart As Boolean, ByVal bolHasRightSidePanel As Boolean, ByVal bolHasBulkLocations As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal intBarcodeLength As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal intRushOrderDays As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal intShortNameLength As System.Nullable(Of Integer), ByVal strShortNamePrefix As String, ByVal bolContracts1to1WithLocations As Boolean, ByVal strContractExpirationDate As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal intPOServiceID As System.Nullable(Of Integer), ByVal bolHideHumanReadable As Boolean, ByVal bolUseSKURulesForOrdering As Boolean, ByVal strSupplyPlanning As String, ByVal strS3BucketName As String, ByVal strS3BucketPrivateKey As String, ByVal strS3BucketRegion As String, ByVal bolShowSKUAssociatedLoop As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal intCHRobinsonFileID As System.Nullable(Of Integer), ByVal bolSendTicketNotifications As Boolean, ByVal intCheckDockDoorHeartbeatMinutes As Integer, ByVal intReceiveWindowHours As Integer, ByVal bolCheckStatusLastLocation As Boolean, ByVal bolCheckStatusAfterReceive As Boolean, ByVal bolShowAllWaveTickets As Boolean, ByVal bolShowTicketResources As Boolean, ByVal intInventoryAdjustmentLocationID As Integer, ByVal bolNonSerializedDefault As Boolean, ByVal intLostLocationID As Integer, ByVal strNSMethod As String, ByVal intBOLLimit As Integer, ByVal strBarcodePrefix As String, ByVal strBarcodeSuffix As String, ByVal strContactEmail As String, ByVal bolShowLocationPerformance As Boolean, ByVal strNSRTIPrefix As String, ByVal bolUseDockDoorShipLogic As Boolean, ByVal strCartInfoMessage As String, ByVal strCartWarningMessage As String, ByVal bolUseDevLogo As Boolean, ByVal bolAuditWithSKUID As Boolean, ByVal intInvoiceDueDays As Integer, ByVal intArchiveDays As Integer, ByVal intFrozenShipmentWindowHours As Integer, ByVal intDefaultFreightTermID As Integer, ByVal intSessionTimeout As Integer, ByVal bolAutoReceiveDefault As Boolean, ByVal intAutoReceiveDays As Integer, ByVal intHistoricalTransactionSaveWindow As Integer, ByVal intFutureTransactionSaveWindow As Integer, ByVal bolConfirmDehireShipment As Boolean, ByVal bolHideScannerOfflineMode As Boolean, ByVal bolDisableRFIDAlerts As Boolean, ByVal strRushOrderWarningMessage As String, ByVal bolIsRealTimeWirePasOn As Boolean, ByVal strSKUOnlyHelpMessage As String, ByVal strSpotAuditHelpMessage As String, ByVal intAssetsMileDistance As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array must list the parameters in exactly the signature's order. Adding or
            ' removing a setting means changing the signature and this array at the same position,
            ' or later values shift onto the wrong elements.
            Dim results() As Object = Me.Invoke("CompanySettingsSave", New Object() {strAccessCode, bolHasHelpIcon, bolHasOrderCart, bolHasRightSidePanel, bolHasBulkLocations, intBarcodeLength, intRushOrderDays, intShortNameLength, strShortNamePrefix, bolContracts1to1WithLocations, strContractExpirationDate, intPOServiceID, bolHideHumanReadable, bolUseSKURulesForOrdering, strSupplyPlanning, strS3BucketName, strS3BucketPrivateKey, strS3BucketRegion, bolShowSKUAssociatedLoop, intCHRobinsonFileID, bolSendTicketNotifications, intCheckDockDoorHeartbeatMinutes, intReceiveWindowHours, bolCheckStatusLastLocation, bolCheckStatusAfterReceive, bolShowAllWaveTickets, bolShowTicketResources, intInventoryAdjustmentLocationID, bolNonSerializedDefault, intLostLocationID, strNSMethod, intBOLLimit, strBarcodePrefix, strBarcodeSuffix, strContactEmail, bolShowLocationPerformance, strNSRTIPrefix, bolUseDockDoorShipLogic, strCartInfoMessage, strCartWarningMessage, bolUseDevLogo, bolAuditWithSKUID, intInvoiceDueDays, intArchiveDays, intFrozenShipmentWindowHours, intDefaultFreightTermID, intSessionTimeout, bolAutoReceiveDefault, intAutoReceiveDays, intHistoricalTransactionSaveWindow, intFutureTransactionSaveWindow, bolConfirmDehireShipment, bolHideScannerOfflineMode, bolDisableRFIDAlerts, strRushOrderWarningMessage, bolIsRealTimeWirePasOn, strSKUOnlyHelpMessage, strSpotAuditHelpMessage, intAssetsMileDistance, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value and one ByRef parameter, the reply holds only the message, at
            ' index 0.
            strMessage = CType(results(0), String)
        End Sub
        
    End Class
    
End Namespace

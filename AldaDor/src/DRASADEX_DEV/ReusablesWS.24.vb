' Calls a remote SOAP web service for projects, contracts, tickets and SKU inventory through the
' SoapHttpClientProtocol base class, which serializes the arguments into XML, posts the request
' and reads the reply. Each operation has a blocking method and a Begin/End pair for asynchronous
' use. Begin starts the request and returns an IAsyncResult, and End must later be called with
' that same IAsyncResult to collect the outputs. Both styles read outputs by position from the
' object array the base class returns: a function's return value sits at index 0, and each ByRef
' parameter follows in declaration order. Most calls send an access code and module, page and user
' names with their data, and report back through a message string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts ProjectSave without blocking. strMessage is passed by value here, so its current
        ''' text is only sent in the request, and the server's reply text comes back only through
        ''' EndProjectSave. BeginInvoke finds the SOAP metadata by the operation name string, so
        ''' that string must match the name of a method in this class that carries
        ''' SoapDocumentMethodAttribute.
        ''' </summary>
        Public Function BeginProjectSave(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal lngLocationID As Long, ByVal strProjectName As String, ByVal strProjectDescription As String, ByVal strNotes As String, ByVal bolIsComplete As Boolean, ByVal bolIsBillable As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match the parameter order of the matching blocking method,
            ' because the base class maps values to XML elements by position. Swapping two strings
            ' of the same type, such as strModuleName and strPageName, would still compile but
            ' would send each value under the other's element.
            Return Me.BeginInvoke("ProjectSave", New Object() {strAccessCode, lngProjectID, lngLocationID, strProjectName, strProjectDescription, strNotes, bolIsComplete, bolIsBillable, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the request is still running, then returns its outputs. An exception raised
        ''' during the call, such as a SOAP fault or a network error, surfaces here rather than in
        ''' BeginProjectSave.
        ''' </summary>
        Public Sub EndProjectSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' ProjectSave has no return value, so strMessage, its only output, is at index 0.
            ' CType of Nothing to String yields Nothing, so if that slot is Nothing the caller
            ' gets Nothing rather than an empty string.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Uses the document/literal wrapped style: the request body is one element named after the
        ''' operation, with the parameters as its children, and the SOAPAction header takes the
        ''' attribute's first argument. The calling thread blocks until the reply arrives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProjectDelete(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is ByRef, so it travels both ways: its current value goes out in the
            ' request and is then overwritten from the reply.
            Dim results() As Object = Me.Invoke("ProjectDelete", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return slot, so results holds only the ByRef outputs, and strMessage,
            ' the only one, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Follows the same rules as BeginProjectSave: strMessage here is input only, and the reply
        ''' is collected with EndProjectDelete.
        ''' </summary>
        Public Function BeginProjectDelete(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProjectDelete", New Object() {strAccessCode, lngProjectID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult returned by BeginProjectDelete, because it reads index 0 as the
        ''' message that this operation's reply holds.
        ''' </summary>
        Public Sub EndProjectDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns one page of ticket rows for a project as a DataTable. The start and end record
        ''' numbers, the filter text and the sort column and direction are sent as given, and this
        ''' proxy does not check them. Because this is a Function, the reply layout differs from the
        ''' Subs: the return value comes first, followed by the ByRef outputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_TicketsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_TicketsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("Projects_TicketsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' Uses index 1, not 0, because results(0) holds the DataTable return value and
            ' strMessage, the first ByRef parameter, comes next. Reading index 0 here would try to
            ' cast a DataTable to String and throw InvalidCastException.
            strMessage = CType(results(1),String)
            ' Returns Nothing when that slot is Nothing, so a caller that binds the result to a
            ' grid should check it first.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The paging and sort arguments and strMessage are sent by value, and the table and
        ''' message come back only through EndProjects_TicketsGridView.
        ''' </summary>
        Public Function BeginProjects_TicketsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_TicketsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same layout as the blocking version, with the table at index 0 and the message
        ''' at index 1, and any error from the request is raised here.
        ''' </summary>
        Public Function EndProjects_TicketsGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same shape as Projects_TicketsGridView but returns material rows. The parameter
        ''' order, paging and sort arguments match it exactly, so one set of argument values can
        ''' serve both calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Projects_MaterialsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Projects_MaterialsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("Projects_MaterialsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the DataTable return value takes index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the materials query without blocking, and the results must be collected with
        ''' EndProjects_MaterialsGridView.
        ''' </summary>
        Public Function BeginProjects_MaterialsGridView(ByVal strAccessCode As String, ByVal lngProjectID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Projects_MaterialsGridView", New Object() {strAccessCode, lngProjectID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from index 0 and the message from index 1, the same as the blocking
        ''' call.
        ''' </summary>
        Public Function EndProjects_MaterialsGridView(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has no project id, filter, paging or sort parameters, only the access code, the message
        ''' and the module, page and user names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProjectList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Uses the same Function layout as the grid calls, with the table at index 0 and the
            ' message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent as input only, and the list and reply text come back through
        ''' EndProjectList.
        ''' </summary>
        Public Function BeginProjectList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginProjectList, and reads the table and message by
        ''' the same indexes as ProjectList.
        ''' </summary>
        Public Function EndProjectList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds a comment to a project and returns two outputs in declaration order: the id of the
        ''' new history entry and a message. effectiveDate is a String, so the caller chooses its
        ''' format and this proxy sends the text unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Project_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Project_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intProjectID As Integer, ByVal effectiveDate As String, ByVal isMilestone As Boolean, ByRef intProjectHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intProjectHistoryID is also sent with its current value, because a ByRef parameter
            ' is serialized as an input as well as an output.
            Dim results() As Object = Me.Invoke("Project_AddComment", New Object() {strAccessCode, strComment, intProjectID, effectiveDate, isMilestone, intProjectHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub has no return slot, so the ByRef parameters fill the array in declaration
            ' order: intProjectHistoryID at index 0 and strMessage at index 1. If index 0 held
            ' Nothing, CType to Integer would give 0.
            intProjectHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intProjectHistoryID is ByVal here and is only sent, and the new id arrives through
        ''' EndProject_AddComment.
        ''' </summary>
        Public Function BeginProject_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intProjectID As Integer, ByVal effectiveDate As String, ByVal isMilestone As Boolean, ByVal intProjectHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Project_AddComment", New Object() {strAccessCode, strComment, intProjectID, effectiveDate, isMilestone, intProjectHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The order of the ByRef parameters mirrors the reply, with the id at index 0 and then the
        ''' message at index 1.
        ''' </summary>
        Public Sub EndProject_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intProjectHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intProjectHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Works like Project_AddComment for contracts, but has no effective date or milestone
        ''' flag. The new contract history id comes back through intContractHistoryID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Contract_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Contract_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intContractID As Integer, ByRef intContractHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("Contract_AddComment", New Object() {strAccessCode, strComment, intContractID, intContractHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 holds the history id and index 1 the message, matching the order of the two
            ' ByRef parameters.
            intContractHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intContractHistoryID and strMessage are only sent from here, and their reply values come
        ''' back through EndContract_AddComment.
        ''' </summary>
        Public Function BeginContract_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intContractID As Integer, ByVal intContractHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Contract_AddComment", New Object() {strAccessCode, strComment, intContractID, intContractHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two slots in the same order as Contract_AddComment.
        ''' </summary>
        Public Sub EndContract_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intContractHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intContractHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Records an attachment against a project history entry by file name and storage path. The
        ''' request carries only strings and ids, not file bytes. projecthistoryid is a Long while
        ''' Project_AddComment returns an Integer, so that id widens implicitly; for example, 1234
        ''' becomes 1234L with no loss.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Project_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Project_SaveAttachment(ByVal strAccessCode As String, ByVal projecthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("Project_SaveAttachment", New Object() {strAccessCode, projecthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef output, the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The file name and path are sent by value, and the reply message is read in
        ''' EndProject_SaveAttachment.
        ''' </summary>
        Public Function BeginProject_SaveAttachment(ByVal strAccessCode As String, ByVal projecthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Project_SaveAttachment", New Object() {strAccessCode, projecthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads only the message, at index 0, because this operation has no other output.
        ''' </summary>
        Public Sub EndProject_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Works like Project_SaveAttachment but is keyed by a contract history id. That id is also
        ''' a Long, so the Integer id from Contract_AddComment widens without change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Contract_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Contract_SaveAttachment(ByVal strAccessCode As String, ByVal contracthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("Contract_SaveAttachment", New Object() {strAccessCode, contracthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' The only output, the message, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the contract attachment call, and the message must then be collected with
        ''' EndContract_SaveAttachment.
        ''' </summary>
        Public Function BeginContract_SaveAttachment(ByVal strAccessCode As String, ByVal contracthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Contract_SaveAttachment", New Object() {strAccessCode, contracthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, matching the blocking version.
        ''' </summary>
        Public Sub EndContract_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has the same parameters and reply layout as ProjectList and differs only in the
        ''' operation name it sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveProjectList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveProjectList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WaveProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The table return value takes index 0, which leaves the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is input only, and the output is read in EndWaveProjectList.
        ''' </summary>
        Public Function BeginWaveProjectList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveProjectList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from index 0 and the message from index 1.
        ''' </summary>
        Public Function EndWaveProjectList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Assigns a ticket to a user. strTicketType travels as plain text beside ticketid, and
        ''' this proxy does not check it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketAssignProject", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketAssignProject(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TicketAssignProject", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only ByRef output, so it is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' All arguments are sent by value, and the reply message comes through
        ''' EndTicketAssignProject.
        ''' </summary>
        Public Function BeginTicketAssignProject(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal assigneduserid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketAssignProject", New Object() {strAccessCode, ticketid, strTicketType, assigneduserid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginTicketAssignProject.
        ''' </summary>
        Public Sub EndTicketAssignProject(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Has the same argument layout as TicketAssignProject, with priorityid where
        ''' assigneduserid was, so both calls take the same ticket id and type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketSetPriority", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketSetPriority(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal priorityid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("TicketSetPriority", New Object() {strAccessCode, ticketid, strTicketType, priorityid, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0, because this Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the priority change without blocking, and the outcome is read in
        ''' EndTicketSetPriority.
        ''' </summary>
        Public Function BeginTicketSetPriority(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal priorityid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TicketSetPriority", New Object() {strAccessCode, ticketid, strTicketType, priorityid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, and any fault from the request is raised here.
        ''' </summary>
        Public Sub EndTicketSetPriority(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends an id and a quantity, both Integers, exactly as given. This proxy neither
        ''' validates nor transforms the quantity, so a negative value goes out unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustQuantity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustQuantity(ByVal strAccessCode As String, ByVal id As Integer, ByVal quantity As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("SKUs_AdjustQuantity", New Object() {strAccessCode, id, quantity, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only output, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' All values, including strMessage, are input only, and the reply message comes through
        ''' EndSKUs_AdjustQuantity.
        ''' </summary>
        Public Function BeginSKUs_AdjustQuantity(ByVal strAccessCode As String, ByVal id As Integer, ByVal quantity As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustQuantity", New Object() {strAccessCode, id, quantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, as the blocking version does.
        ''' </summary>
        Public Sub EndSKUs_AdjustQuantity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes no access code or module, page and user names. Instead it carries a single
        ''' SystemAuditModel object, which is sent with the request and then replaced from the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustQuantity_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustQuantity_WithLog(ByVal id As Integer, ByVal quantity As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            ' The model is XML-serialized into the request, so only the members the serializer
            ' writes reach the service.
            Dim results() As Object = Me.Invoke("SKUs_AdjustQuantity_WithLog", New Object() {id, quantity, objSystemAuditModel})
            ' Reassigns the caller's variable to the object deserialized from the reply, so other
            ' references still pointing at the object passed in do not see what came back. Read
            ' the variable again after the call.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The audit model is sent by value here, and the model from the reply is available only
        ''' through EndSKUs_AdjustQuantity_WithLog.
        ''' </summary>
        Public Function BeginSKUs_AdjustQuantity_WithLog(ByVal id As Integer, ByVal quantity As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustQuantity_WithLog", New Object() {id, quantity, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' results(0) is the audit model, because there is no return value and it is the only ByRef
        ''' parameter.
        ''' </summary>
        Public Sub EndSKUs_AdjustQuantity_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Takes both skuid and id along with a quantity; all three are Integers and are sent in
        ''' that order. Swapping skuid and id would compile but would send each value under the
        ''' other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustInventory(ByVal strAccessCode As String, ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("SKUs_AdjustInventory", New Object() {strAccessCode, skuid, id, quantity, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0, the sole ByRef output.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the inventory adjustment without blocking, and the message must be collected with
        ''' EndSKUs_AdjustInventory.
        ''' </summary>
        Public Function BeginSKUs_AdjustInventory(ByVal strAccessCode As String, ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustInventory", New Object() {strAccessCode, skuid, id, quantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0, and errors from the request surface here.
        ''' </summary>
        Public Sub EndSKUs_AdjustInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Follows the same audit-model pattern as SKUs_AdjustQuantity_WithLog, with skuid added
        ''' before id and quantity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUs_AdjustInventory_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUs_AdjustInventory_WithLog(ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.Invoke("SKUs_AdjustInventory_WithLog", New Object() {skuid, id, quantity, objSystemAuditModel})
            ' Replaces the caller's model variable with the object deserialized from the reply, as
            ' in the quantity variant.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking, and the audit model is sent as input only.
        ''' </summary>
        Public Function BeginSKUs_AdjustInventory_WithLog(ByVal skuid As Integer, ByVal id As Integer, ByVal quantity As Integer, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUs_AdjustInventory_WithLog", New Object() {skuid, id, quantity, objSystemAuditModel}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

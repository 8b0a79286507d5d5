' Generated SOAP client members and XML data types for a remote service, all in one namespace.
' Each remote operation has three methods: a blocking call, a Begin call that starts it and
' returns an IAsyncResult, and an End call that takes that IAsyncResult and unpacks the reply.
' Every call sends the access code, module, page and user names along with the operation's own
' arguments. Output values come back in an object array: the return value at index 0, then each
' ByRef argument in the order it is declared. SystemAuditModel and SystemActionCode are plain
' serializable types that use the same XML namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action string and the request and response namespaces must match the service
        ''' exactly, or the call fails. Because the parameter style is Wrapped, the request element
        ''' is named after the method and each parameter becomes a child element with the
        ''' parameter's name, so renaming a parameter changes the XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OnBoardSupplierAttendeeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnBoardSupplierAttendeeGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal onboardsupplierid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order has to follow the parameter order of the service operation.
            ' intTotalRecCount and strMessage are sent as request values too, even though their
            ' useful values only come back in the reply.
            Dim results() As Object = Me.Invoke("OnBoardSupplierAttendeeGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, onboardsupplierid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' results(1) is the first ByRef output, the total count, and results(2) is the second,
            ' the message. If an element is Nothing, CType gives 0 for the count and Nothing for
            ' the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable is built from the XML reply. If the service returns no table, this
            ' returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters are ByVal here because outputs are only read in the matching End
        ''' call. Every Begin call must be followed by its End call with the IAsyncResult it
        ''' returns, or the results and any fault are never read.
        ''' </summary>
        Public Function BeginOnBoardSupplierAttendeeGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal onboardsupplierid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OnBoardSupplierAttendeeGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, onboardsupplierid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndOnBoardSupplierAttendeeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call to finish if it has not already, and raises any SOAP
            ' fault or transport error here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as the blocking version: 0 is the table, 1 is the count,
            ' 2 is the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' One operation serves both save and delete: the isdelete flag travels in the same request
        ''' as the attendee fields. The SOAP action and method name must keep the exact spelling
        ''' SaveOnBoardSupplierAttende to match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveOnBoardSupplierAttende", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveOnBoardSupplierAttende(ByVal strAccessCode As String, ByVal onboardsupplierid As Integer, ByVal onboardsupplierattendeeid As Integer, ByVal attendeename As String, ByVal attendeephonenumber As String, ByVal attendeeemail As String, ByVal isdelete As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("SaveOnBoardSupplierAttende", New Object() {strAccessCode, onboardsupplierid, onboardsupplierattendeeid, attendeename, attendeephonenumber, attendeeemail, isdelete, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef output, results(0) is the Boolean result and results(1) is the
            ' message.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' strMessage is sent as a plain input here, and its reply value is only available from
        ''' EndSaveOnBoardSupplierAttende.
        ''' </summary>
        Public Function BeginSaveOnBoardSupplierAttende(ByVal strAccessCode As String, ByVal onboardsupplierid As Integer, ByVal onboardsupplierattendeeid As Integer, ByVal attendeename As String, ByVal attendeephonenumber As String, ByVal attendeeemail As String, ByVal isdelete As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveOnBoardSupplierAttende", New Object() {strAccessCode, onboardsupplierid, onboardsupplierattendeeid, attendeename, attendeephonenumber, attendeeemail, isdelete, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Read strMessage from here, not from the value passed to the Begin call.
        ''' </summary>
        Public Function EndSaveOnBoardSupplierAttende(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes by a single id, unlike SaveOnBoardSupplierAttende, which also carries the
        ''' supplier id and the isdelete flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteOnBoardSupplierAttende", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteOnBoardSupplierAttende(ByVal strAccessCode As String, ByVal id As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            Dim results() As Object = Me.Invoke("DeleteOnBoardSupplierAttende", New Object() {strAccessCode, id, strMessage, strModuleName, strPageName, strUserName})
            ' A False result at index 0 together with the text at index 1 is the only failure
            ' information the call returns, unless a SOAP fault is raised as an exception.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginDeleteOnBoardSupplierAttende(ByVal strAccessCode As String, ByVal id As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteOnBoardSupplierAttende", New Object() {strAccessCode, id, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndDeleteOnBoardSupplierAttende(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Has the same argument list and reply layout as OnBoardSupplierAttendeeGridView, so the
        ''' same paging, filter and sort values can be passed through.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOnBoardSupplierUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOnBoardSupplierUsers(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal onboardsupplierid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetOnBoardSupplierUsers", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, onboardsupplierid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count at index 1 is separate from the rows in the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' As with the other Begin methods, the ByRef outputs become inputs here and are read back
        ''' through EndGetOnBoardSupplierUsers.
        ''' </summary>
        Public Function BeginGetOnBoardSupplierUsers(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal onboardsupplierid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOnBoardSupplierUsers", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, onboardsupplierid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginGetOnBoardSupplierUsers for the same
        ''' client instance.
        ''' </summary>
        Public Function EndGetOnBoardSupplierUsers(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
    ''' <summary>
    ''' Holds one audit record as a serializable object. Every property is a plain get and set on
    ''' its backing field, with no checks. DebuggerStepThrough makes the debugger step over these
    ''' accessors. XmlTypeAttribute puts the type in the service's XML namespace, so XmlSerializer
    ''' writes the public properties as elements in the order they are declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SystemAuditModel
        
        Private systemMonitorIdField As Integer
        
        ''' <summary>
        ''' Defaults to Guid.Empty until it is set.
        ''' </summary>
        Private pageSessionIdField As System.Guid
        
        Private accessCodeField As String
        
        Private moduleNameField As String
        
        Private pageNameField As String
        
        Private userNameField As String
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Action as text and ActionCode as an enum are stored separately. Nothing here keeps the
        ''' two in agreement.
        ''' </summary>
        Private actionField As String
        
        ''' <summary>
        ''' Defaults to SystemActionCode.None, because None is the first enum member and so has the
        ''' value 0.
        ''' </summary>
        Private actionCodeField As SystemActionCode
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Defaults to 0. Nothing limits it to a non-negative value.
        ''' </summary>
        Private totalRecordField As Integer
        
        Public Property SystemMonitorId() As Integer
            Get
                Return Me.systemMonitorIdField
            End Get
            Set
                Me.systemMonitorIdField = value
            End Set
        End Property
        
        Public Property PageSessionId() As System.Guid
            Get
                Return Me.pageSessionIdField
            End Get
            Set
                Me.pageSessionIdField = value
            End Set
        End Property
        
        Public Property AccessCode() As String
            Get
                Return Me.accessCodeField
            End Get
            Set
                Me.accessCodeField = value
            End Set
        End Property
        
        Public Property ModuleName() As String
            Get
                Return Me.moduleNameField
            End Get
            Set
                Me.moduleNameField = value
            End Set
        End Property
        
        Public Property PageName() As String
            Get
                Return Me.pageNameField
            End Get
            Set
                Me.pageNameField = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property [Action]() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes this as the enum member's name, not its number, so a name the
        ''' service does not know cannot be read back.
        ''' </summary>
        Public Property ActionCode() As SystemActionCode
            Get
                Return Me.actionCodeField
            End Get
            Set
                Me.actionCodeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property TotalRecord() As Integer
            Get
                Return Me.totalRecordField
            End Get
            Set
                Me.totalRecordField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Members have implicit values from 0 (None) to 16 (VIEW_PAGE) in declaration order. The XML
    ''' uses the names, so renaming a member breaks data exchange with the service. Inserting a
    ''' member only shifts the integer values seen in code.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SystemActionCode
        
        ''' <summary>
        ''' As value 0, this is what an unset ActionCode holds.
        ''' </summary>
        None
        
        ADD_RECORD
        
        CHART_BINDING
        
        CSV_EXPORT
        
        DELETE_RECORD
        
        EDIT_RECORD
        
        EXCEL_EXPORT
        
        FILE_UPLOAD
        
        GRID_BINDING
        
        LOOKUP
        
        LOOKUP_FILTER
        
        MERGE_SKU
        
        REPAIR_ALL
        
        RETRIEVE_DATA
        
        SKU_LIST
        
        SYSTEM_FILTER
        
        VIEW_PAGE
    End Enum
End Namespace

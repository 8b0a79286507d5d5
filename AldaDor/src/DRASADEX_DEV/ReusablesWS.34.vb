' Client proxy methods that forward calls to a remote SOAP web service and hand back its replies,
' mostly as DataTables. Each operation has three parts: a blocking method marked with its SOAP
' action, a Begin method that starts the same call without blocking, and an End method that
' collects the result. Begin and End find the operation only by its name string, so they depend on
' the attribute on the blocking method of that name. Every call packs its arguments into an object
' array in signature order. The framework returns an array with the return value first, then each
' ByRef parameter in declaration order. Most operations share an access code, module, page and
' user name, plus a ByRef message that travels in both directions; the _WithLog operations carry a
' single audit model instead.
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
        ''' Finishes an asynchronous DashboardWaveTickets call. EndInvoke blocks until the reply
        ''' arrives and rethrows any fault raised during the call. The reply array has the DataTable
        ''' at index 0 and the message at index 1, so the message is written back through the ByRef
        ''' argument before the table is returned. The IAsyncResult must come from a BeginInvoke on
        ''' this same proxy instance.
        ''' </summary>
        Public Function EndDashboardWaveTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute sets the SOAP action, the request and response namespaces, literal use and
        ''' wrapped style, so all arguments are serialized as children of one element named after
        ''' the operation. The Begin and End methods below carry no attribute and reach this
        ''' metadata through the name string, so renaming this method breaks them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenWaveTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenWaveTickets(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is part of the request as well as the reply, so whatever the caller
            ' passes in reaches the service. Serialization is positional, so the array order must
            ' match the signature order exactly.
            Dim results() As Object = Me.Invoke("DashboardOpenWaveTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the first ByRef parameter because index 0 holds the return value. If the
            ' reply has no message, CType leaves strMessage as Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. strMessage is ByVal here because nothing can
        ''' be written back until the End method runs. The callback, if supplied, fires on
        ''' completion, and asyncState is passed through unchanged inside the returned IAsyncResult.
        ''' </summary>
        Public Function BeginDashboardOpenWaveTickets(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardOpenWaveTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair this with the IAsyncResult from BeginDashboardOpenWaveTickets. It blocks until the
        ''' reply is in, then unpacks the same two-item array as the synchronous call.
        ''' </summary>
        Public Function EndDashboardOpenWaveTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngDurationID is a VB Long, a 64-bit integer, and is serialized with that type. Changing
        ''' its declared type here would change the request the service receives while still
        ''' compiling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDemand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDemand(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order is access code, duration, message, module, page and user, mirroring
            ' the signature. Inserting a new parameter means updating both this array and the one
            ' in BeginDashboardDemand.
            Dim results() As Object = Me.Invoke("DashboardDemand", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same leading arguments as DashboardDemand, with the message passed by value,
        ''' then the callback and state object. The positional array must stay identical to the
        ''' synchronous call.
        ''' </summary>
        Public Function BeginDashboardDemand(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardDemand", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply exactly as DashboardDemand does: the table at index 0 and the message
        ''' at index 1.
        ''' </summary>
        Public Function EndDashboardDemand(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same argument shape and reply layout as DashboardOpenWaveTickets. The only difference is
        ''' the operation name, which selects both the SOAP action and the service method invoked.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardDemandStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardDemandStatus(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("DashboardDemandStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts DashboardDemandStatus asynchronously. The message value is only sent here, and
        ''' the service's message is recovered through EndDashboardDemandStatus.
        ''' </summary>
        Public Function BeginDashboardDemandStatus(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardDemandStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching Begin call completes, then returns the table and writes the
        ''' message back to the caller.
        ''' </summary>
        Public Function EndDashboardDemandStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intType is serialized as a 32-bit integer and passed through unchanged. The proxy does
        ''' no range checking, so any value reaches the service as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipReasonList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipReasonList(ByVal strAccessCode As String, ByVal intType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intType sits second in the array, after the access code and before the message,
            ' matching its position in the signature.
            Dim results() As Object = Me.Invoke("SKURelationshipReasonList", New Object() {strAccessCode, intType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same positional array as the synchronous call, followed by the callback and state that
        ''' BeginInvoke attaches to the returned IAsyncResult.
        ''' </summary>
        Public Function BeginSKURelationshipReasonList(ByVal strAccessCode As String, ByVal intType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURelationshipReasonList", New Object() {strAccessCode, intType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply layout is the table at index 0 and the message at index 1, the same as every
        ''' single-ByRef function in this class.
        ''' </summary>
        Public Function EndSKURelationshipReasonList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the record bounds, relationship ID, filter text and sort column and direction
        ''' unchanged; the proxy validates none of them. The two ByRef parameters, intTotalRecCount
        ''' and strMessage, are sent with their current values and overwritten from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipNotesGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipNotesGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKURelationshipID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The twelve arguments must stay in exactly this order, because the service reads them
            ' by position within the wrapped request element.
            Dim results() As Object = Me.Invoke("SKURelationshipNotesGridView", New Object() {strAccessCode, intStartRec, intEndRec, intSKURelationshipID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the reply has three items: index 0 is the table, index 1
            ' the count, index 2 the message, following declaration order. Swapping the two ByRef
            ' parameters in the signature would swap these indices. A missing count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' All twelve operation arguments are passed by value, including the count and message,
        ''' followed by the callback and state. The outputs come only from
        ''' EndSKURelationshipNotesGridView.
        ''' </summary>
        Public Function BeginSKURelationshipNotesGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKURelationshipID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURelationshipNotesGridView", New Object() {strAccessCode, intStartRec, intEndRec, intSKURelationshipID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns both outputs through ByRef arguments, in the same index layout as the
        ''' synchronous call: count from index 1, message from index 2, table from index 0.
        ''' </summary>
        Public Function EndSKURelationshipNotesGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The start and end dates travel as plain strings, so the proxy imposes no date format;
        ''' the service receives exactly the text the caller built. The ByRef count and message work
        ''' as in SKURelationshipNotesGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComplianceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComplianceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Fourteen arguments in signature order; strUsername is last, as in every other
            ' operation here.
            Dim results() As Object = Me.Invoke("ComplianceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1 is the total record count and index 2 the message, because they are the only
            ' ByRef parameters and appear in that order in the signature.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors the synchronous argument array one for one. Any change to ComplianceGridView's
        ''' parameters must be copied here, or the asynchronous request will be serialized
        ''' differently.
        ''' </summary>
        Public Function BeginComplianceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ComplianceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the table, count and message from the reply in the same 0, 1, 2 layout as
        ''' ComplianceGridView.
        ''' </summary>
        Public Function EndComplianceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes only the shared arguments: access code, message, module, page and user. It returns
        ''' the table and updates the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LengthUOMList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LengthUOMList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("LengthUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LengthUOMList without blocking; the message argument is sent but cannot be
        ''' updated until EndLengthUOMList runs.
        ''' </summary>
        Public Function BeginLengthUOMList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LengthUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives, then returns the table at index 0 and sets the message
        ''' from index 1.
        ''' </summary>
        Public Function EndLengthUOMList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' One audit model replaces the separate access, message, module, page and user arguments.
        ''' It is sent as the whole request body, and the model in the reply replaces the caller's
        ''' reference, so the variable ends up pointing to the deserialized reply object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LengthUOMList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LengthUOMList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' Because the model is the only argument, the array holds just that one object.
            Dim results() As Object = Me.Invoke("LengthUOMList_WithLog", New Object() {objSystemAuditModel})
            ' Index 1 is the audit model returned by the service, the only ByRef parameter,
            ' written back into the caller's variable.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is passed by value here, so the caller's variable is left alone until
        ''' EndLengthUOMList_WithLog assigns the returned model.
        ''' </summary>
        Public Function BeginLengthUOMList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LengthUOMList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets the caller's model variable from index 1 and returns the table from index 0.
        ''' </summary>
        Public Function EndLengthUOMList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as LengthUOMList; only the operation name differs, and that name selects the
        ''' service method called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WeightUOMList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WeightUOMList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WeightUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts WeightUOMList asynchronously with the shared arguments; the message is only sent
        ''' here.
        ''' </summary>
        Public Function BeginWeightUOMList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WeightUOMList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from index 0 and the message from index 1 once the asynchronous call
        ''' finishes.
        ''' </summary>
        Public Function EndWeightUOMList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same audit-model pattern as LengthUOMList_WithLog: one model goes out, and the model
        ''' from the reply replaces the caller's reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WeightUOMList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WeightUOMList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("WeightUOMList_WithLog", New Object() {objSystemAuditModel})
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the model by value. Recover the updated model and the table through
        ''' EndWeightUOMList_WithLog.
        ''' </summary>
        Public Function BeginWeightUOMList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WeightUOMList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Sets the caller's model from index 1 and returns the table from index 0.
        ''' </summary>
        Public Function EndWeightUOMList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same shared arguments as the unit lists and returns a table plus the updated
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MeasurementSystemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MeasurementSystemList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("MeasurementSystemList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of MeasurementSystemList with the same positional array.
        ''' </summary>
        Public Function BeginMeasurementSystemList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MeasurementSystemList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the table and message in the usual index 0 and 1 layout.
        ''' </summary>
        Public Function EndMeasurementSystemList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the coordinates as strings and bolSkip as a Boolean. intMovements is sent with its
        ''' current value and overwritten with the service's value, and strMessage is handled the
        ''' same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementSaveCoordinates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementSaveCoordinates(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByRef intMovements As Integer, ByVal bolSkip As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Ten arguments in signature order; intMovements and strMessage hold their incoming
            ' values at positions five and seven of the array.
            Dim results() As Object = Me.Invoke("TrailerMovementSaveCoordinates", New Object() {strAccessCode, intTrailerID, strXCoordinate, strYCoordinate, intMovements, bolSkip, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub, so there is no return value at index 0. The ByRef values start there
            ' instead: index 0 is intMovements and index 1 is strMessage. In the function-style
            ' operations, each of these would sit one index higher.
            intMovements = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both ByRef values become ByVal inputs here; their returned values arrive only through
        ''' EndTrailerMovementSaveCoordinates.
        ''' </summary>
        Public Function BeginTrailerMovementSaveCoordinates(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal intMovements As Integer, ByVal bolSkip As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementSaveCoordinates", New Object() {strAccessCode, intTrailerID, strXCoordinate, strYCoordinate, intMovements, bolSkip, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the Sub layout: intMovements from index 0 and strMessage from index 1, with no
        ''' table.
        ''' </summary>
        Public Sub EndTrailerMovementSaveCoordinates(ByVal asyncResult As System.IAsyncResult, ByRef intMovements As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intMovements = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' This is a Sub with one ByRef parameter, so the only value returned to the caller is the
        ''' message. No table or list comes back through this proxy, whatever the service does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserFullLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserFullLocationList(ByVal strAccessCode As String, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("UserFullLocationList", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message is the first and only item in the reply, at index
            ' 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts UserFullLocationList asynchronously; intUserID and the other inputs are
        ''' serialized in signature order.
        ''' </summary>
        Public Function BeginUserFullLocationList(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserFullLocationList", New Object() {strAccessCode, intUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads only the message from index 0, matching the synchronous Sub.
        ''' </summary>
        Public Sub EndUserFullLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strSearchText is passed through unchanged; the proxy does no trimming or escaping, so
        ''' the service receives the caller's exact text, including an empty string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationsFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Search text sits second in the array, between the access code and the message,
            ' matching the signature.
            Dim results() As Object = Me.Invoke("LocationsFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same arguments as LocationsFiltered with the message by value, followed by the callback
        ''' and state.
        ''' </summary>
        Public Function BeginLocationsFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the filtered table from index 0 and sets the message from index 1.
        ''' </summary>
        Public Function EndLocationsFiltered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as LocationsFiltered, with the search text passed unchanged; only the
        ''' operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompaniesFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompaniesFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CompaniesFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of CompaniesFiltered with the identical positional array.
        ''' </summary>
        Public Function BeginCompaniesFiltered(ByVal strAccessCode As String, ByVal strSearchText As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompaniesFiltered", New Object() {strAccessCode, strSearchText, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes CompaniesFiltered: the table comes from index 0 and the message from index 1.
        ''' </summary>
        Public Function EndCompaniesFiltered(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

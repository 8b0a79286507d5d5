' Client-side SOAP proxy for remote operations on loops, their locations, activities, statuses and
' durations, each offered as a blocking call plus a Begin/End pair for asynchronous use. Every
' method packs its arguments into an object array in declared order and passes it, with the
' operation name, to the inherited Invoke or BeginInvoke. Those calls serialize a document-literal
' wrapped request and return the response parts as an object array. Results are unpacked by
' position: for functions, index 0 is the return value and the ByRef parameters follow in declared
' order, while for Subs the first ByRef parameter is at index 0. On the asynchronous path the
' caller calls BeginX first and then EndX with the same IAsyncResult, and only EndX writes output
' values back to the caller.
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
        ''' The attribute sets the SOAPAction and the request and response namespaces. With Literal
        ''' use and Wrapped style, the five arguments travel as child elements of one element named
        ''' after the operation. Their element names come from this method's parameter names, so
        ''' renaming a parameter here changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivityDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivityDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation string must match this method's own name, because the base class looks
            ' up the SOAP metadata for the call by that string. strMessage is sent as well as
            ' returned because it is ByRef.
            Dim results() As Object = Me.Invoke("ActivityDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The response array holds the return value first and then each ByRef parameter in
            ' declared order, so the message is element 1. An absent element comes back as
            ' Nothing.
            strMessage = CType(results(1),String)
            ' CType only casts the deserialized object and fails with InvalidCastException on any
            ' other type. A missing table yields Nothing rather than an empty DataTable, so check
            ' before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. strMessage is taken ByVal because nothing
        ''' can be written back until EndActivityDuration runs. The shared operation string lets
        ''' BeginInvoke reuse the synchronous method's SOAP metadata, so this method's own parameter
        ''' names do not shape the message.
        ''' </summary>
        Public Function BeginActivityDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback, if one is given, is invoked when the call completes, and asyncState
            ' comes back unchanged through the returned IAsyncResult.AsyncState.
            Return Me.BeginInvoke("ActivityDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginActivityDuration. A SOAP fault or
        ''' transport error raised during the call surfaces here as an exception rather than in the
        ''' Begin call.
        ''' </summary>
        Public Function EndActivityDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call to finish if it has not already, then returns the same
            ' positional array that Invoke would.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five-argument shape and result layout as ActivityDuration; only the operation name
        ''' and SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order must mirror the parameter list, because each element is serialized
            ' under the name of the parameter at the same position.
            Dim results() As Object = Me.Invoke("OrdersDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Pairs with EndOrdersDuration. The strMessage passed here is only the outgoing value.
        ''' </summary>
        Public Function BeginOrdersDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrdersDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndOrdersDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' When a call returns a table plus one ByRef string, the array has two elements: the
            ' DataTable at index 0 and the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the access code, module, page and user as separate strings. LoopsList_WithLog
        ''' below calls a different operation that carries its input in one SystemAuditModel.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No argument is checked or defaulted locally, so Nothing strings are sent as they
            ' are.
            Dim results() As Object = Me.Invoke("LoopsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The outgoing strMessage is a copy; the reply's message reaches the caller only through
        ''' EndLoopsList.
        ''' </summary>
        Public Function BeginLoopsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLoopsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the message for the same reason as in the other single-table calls: the
            ' return value occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends a single SystemAuditModel in place of the separate code, module, page and user
        ''' strings, and receives it back. The XML serializer must therefore be able to handle that
        ''' type in both directions, and the call throws if it cannot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The model is the only argument, and because it is ByRef it is both sent and
            ' returned.
            Dim results() As Object = Me.Invoke("LoopsList_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is reassigned to the model read from the response. Any other
            ' reference the caller kept to the object it passed in is not updated by this proxy.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the model ByVal, so the caller's variable stays as it was until
        ''' EndLoopsList_WithLog reassigns it.
        ''' </summary>
        Public Function BeginLoopsList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Function EndLoopsList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If the response carries no model, CType of Nothing sets the caller's variable to
            ' Nothing.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A twelve-argument query with start, end, status filter, filter text and sort values. The
        ''' proxy passes all of them through without validation, so a start greater than the end, or
        ''' an unrecognised sort direction, reaches the server unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are ByRef, so their current values are sent too, and
            ' all twelve must stay in this order.
            Dim results() As Object = Me.Invoke("LoopGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the array is [0] table, [1] total count, [2] message, in
            ' declaration order. Swapping those two parameters in the signature would swap these
            ' indices. CType to Integer turns a Nothing element into 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes intTotalRecCount and strMessage ByVal, because their results can only be delivered
        ''' by EndLoopGridView.
        ''' </summary>
        Public Function BeginLoopGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndLoopGridView unpacks two outputs instead of one, using the same index layout as the
        ''' synchronous call.
        ''' </summary>
        Public Function EndLoopGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same single-table shape as ActivityDuration, sent under its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsActivities", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsActivities(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Changing the operation string without changing the method name breaks the metadata
            ' lookup in Invoke.
            Dim results() As Object = Me.Invoke("LoopsActivities", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLoopsActivities(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asyncState value is carried through the call untouched and is useful for
            ' matching the completion to its caller.
            Return Me.BeginInvoke("LoopsActivities", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLoopsActivities(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another single-table call with the standard message out-parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsStatuses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsStatuses(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The message is sent and returned, so the caller's value before the call is
            ' overwritten by the server's reply.
            Dim results() As Object = Me.Invoke("LoopsStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLoopsStatuses(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLoopsStatuses(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing message in the reply sets the caller's variable to Nothing, not to an
            ' empty string.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the list calls, this returns a DataSet, which can hold several tables, and it
        ''' takes the LoopId as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopDetail(ByVal strAccessCode As String, ByVal LoopId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' LoopId sits second in the array, between the access code and the message, matching
            ' the parameter list.
            Dim results() As Object = Me.Invoke("LoopDetail", New Object() {strAccessCode, LoopId, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Casting to DataSet throws InvalidCastException if the response part is any other
            ' type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginLoopDetail(ByVal strAccessCode As String, ByVal LoopId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant must send LoopId in the same position as the synchronous call,
            ' because serialization follows that method's metadata.
            Return Me.BeginInvoke("LoopDetail", New Object() {strAccessCode, LoopId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLoopDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub with two ByRef parameters, so the response array has no return slot. lngLoopID is
        ''' declared Integer while lngLoopTypeID is Long, so they are serialized as 32-bit and
        ''' 64-bit integers respectively.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopSave(ByVal strAccessCode As String, ByRef lngLoopID As Integer, ByVal strLoopName As String, ByVal lngLoopTypeID As Long, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' The loop ID is sent and also read back, so the caller's variable ends up holding
            ' whatever ID the server returns.
            Dim results() As Object = Me.Invoke("LoopSave", New Object() {strAccessCode, lngLoopID, strLoopName, lngLoopTypeID, bolIsActive, strUserName, strMessage, strModuleName, strPageName})
            ' Index 0 here is the first ByRef parameter, not a return value. For example, a call
            ' with lngLoopID = 0 leaves it set to results(0), or to 0 if that element is Nothing.
            lngLoopID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both ByRef values become ByVal here, so only EndLoopSave can deliver the returned ID and
        ''' message.
        ''' </summary>
        Public Function BeginLoopSave(ByVal strAccessCode As String, ByVal lngLoopID As Integer, ByVal strLoopName As String, ByVal lngLoopTypeID As Long, ByVal bolIsActive As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopSave", New Object() {strAccessCode, lngLoopID, strLoopName, lngLoopTypeID, bolIsActive, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndLoopSave(ByVal asyncResult As System.IAsyncResult, ByRef lngLoopID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same order as the synchronous Sub: ID at index 0, message at index 1.
            lngLoopID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Sends sixteen values, including both UserName and strUserName as separate elements. Day
        ''' values go as Integer and hour values as Double, and the proxy does no unit conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsLocationSave(ByVal strAccessCode As String, ByVal LoopID As Long, ByVal LocationId As Integer, ByVal locationcategoryid As Long, ByVal DaysInTransit As Integer, ByVal HoursInTransit As Double, ByVal DaysOnHand As Integer, ByVal HoursOnHand As Double, ByVal LoopLocationId As Integer, ByVal Activity As String, ByVal Status As String, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' LoopID and locationcategoryid are Long here, while LocationId and LoopLocationId are
            ' Integer. Each array position must stay aligned with the signature.
            Dim results() As Object = Me.Invoke("LoopsLocationSave", New Object() {strAccessCode, LoopID, LocationId, locationcategoryid, DaysInTransit, HoursInTransit, DaysOnHand, HoursOnHand, LoopLocationId, Activity, Status, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef parameter and a Sub has no return slot, so the message
            ' is index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLoopsLocationSave(ByVal strAccessCode As String, ByVal LoopID As Long, ByVal LocationId As Integer, ByVal locationcategoryid As Long, ByVal DaysInTransit As Integer, ByVal HoursInTransit As Double, ByVal DaysOnHand As Integer, ByVal HoursOnHand As Double, ByVal LoopLocationId As Integer, ByVal Activity As String, ByVal Status As String, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginLoopsLocationSave sends the same sixteen values in the same order.
            Return Me.BeginInvoke("LoopsLocationSave", New Object() {strAccessCode, LoopID, LocationId, locationcategoryid, DaysInTransit, HoursInTransit, DaysOnHand, HoursOnHand, LoopLocationId, Activity, Status, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndLoopsLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As with every Sub in this class, End reads its first output from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the non-linear location and loop IDs together with the loop ID. Like the other
        ''' save and delete Subs, only strMessage comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopSaveConcurrent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopSaveConcurrent(ByVal strAccessCode As String, ByVal NonLinearLocationId As Integer, ByVal LoopID As Long, ByVal NonLinearLoopId As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' NonLinearLocationId and NonLinearLoopId are Integer while LoopID is Long, and they
            ' are serialized with those types.
            Dim results() As Object = Me.Invoke("LoopSaveConcurrent", New Object() {strAccessCode, NonLinearLocationId, LoopID, NonLinearLoopId, UserName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLoopSaveConcurrent(ByVal strAccessCode As String, ByVal NonLinearLocationId As Integer, ByVal LoopID As Long, ByVal NonLinearLoopId As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the call completes, and the message is available only through
            ' EndLoopSaveConcurrent.
            Return Me.BeginInvoke("LoopSaveConcurrent", New Object() {strAccessCode, NonLinearLocationId, LoopID, NonLinearLoopId, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndLoopSaveConcurrent(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Apart from an exception for a SOAP fault, the returned message is the only outcome this
        ''' call reports, so callers must inspect strMessage to learn the result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strUserName comes third here, not last as in most other calls, so the array must
            ' follow this method's own signature.
            Dim results() As Object = Me.Invoke("LoopsDelete", New Object() {strAccessCode, LoopId, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLoopsDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginLoopsDelete sends its arguments in the same order as the synchronous call.
            Return Me.BeginInvoke("LoopsDelete", New Object() {strAccessCode, LoopId, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndLoopsDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' All three IDs are Long here, including LocationId, which is Integer in
        ''' LoopsLocationSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsLocationDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal LocationId As Long, ByVal NonLinearLoopID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The user name comes after the message here, following this signature rather than
            ' LoopsDelete's order.
            Dim results() As Object = Me.Invoke("LoopsLocationDelete", New Object() {strAccessCode, LoopId, LocationId, NonLinearLoopID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLoopsLocationDelete(ByVal strAccessCode As String, ByVal LoopId As Long, ByVal LocationId As Long, ByVal NonLinearLoopID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsLocationDelete", New Object() {strAccessCode, LoopId, LocationId, NonLinearLoopID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndLoopsLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends two ID and position pairs exactly as given; the proxy neither computes nor swaps
        ''' positions. For example, currId 7 at currPos 2 with inplaceId 9 at inplacePos 3 goes out
        ''' as those four integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsLocationChangeOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoopsLocationChangeOrder(ByVal strAccessCode As String, ByVal currId As Integer, ByVal currPos As Integer, ByVal inplaceId As Integer, ByVal inplacePos As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' All four integers must keep their positions, since swapping currPos and inplacePos
            ' here would send each position under the other's element name.
            Dim results() As Object = Me.Invoke("LoopsLocationChangeOrder", New Object() {strAccessCode, currId, currPos, inplaceId, inplacePos, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLoopsLocationChangeOrder(ByVal strAccessCode As String, ByVal currId As Integer, ByVal currPos As Integer, ByVal inplaceId As Integer, ByVal inplacePos As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopsLocationChangeOrder", New Object() {strAccessCode, currId, currPos, inplaceId, inplacePos, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndLoopsLocationChangeOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Like LoopsList, but with an Integer LoopType sent second.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopsListByLoopType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopsListByLoopType(ByVal strAccessCode As String, ByVal LoopType As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' LoopType follows the access code, matching the signature's order.
            Dim results() As Object = Me.Invoke("LoopsListByLoopType", New Object() {strAccessCode, LoopType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLoopsListByLoopType(ByVal strAccessCode As String, ByVal LoopType As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant sends the same six values, and the callback and state are not part
            ' of the SOAP message.
            Return Me.BeginInvoke("LoopsListByLoopType", New Object() {strAccessCode, LoopType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLoopsListByLoopType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-element layout as the other single-table calls: table at index 0, message
            ' at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

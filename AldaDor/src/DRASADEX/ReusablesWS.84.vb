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
        
        ''' <summary>
        ''' Every method here is a typed wrapper over SoapHttpClientProtocol.Invoke. The action URI
        ''' in the attribute, the name string passed to Invoke and the order of the object array
        ''' must all agree with the service description. With Wrapped parameters each parameter name
        ''' becomes an XML element name, so renaming a parameter changes the message the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersTimeLine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersTimeLine(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' ByRef strMessage is in-out: its current value goes out in the request, and it is
            ' overwritten only if Invoke returns. A SOAP fault raises SoapException and a
            ' transport failure raises WebException, leaving strMessage as the caller passed it.
            Dim results() As Object = Me.Invoke("OrdersTimeLine", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' The results array holds the return value first, then each ByRef parameter in
            ' declaration order. Here the table is at index 0 and strMessage at index 1.
            strMessage = CType(results(1),String)
            ' strMessage is assigned before this cast runs. If the cast fails, the caller still
            ' holds the message text the server sent. If index 0 is Nothing, the method returns
            ' Nothing rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin variants take every parameter ByVal because they only send. The out values are
        ''' recovered by passing the returned IAsyncResult to the matching End method.
        ''' </summary>
        Public Function BeginOrdersTimeLine(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The object array is filled from the arguments at this point. Strings are immutable
            ' and the Long is boxed, so reassigning the caller's variables after this returns does
            ' not change what goes out.
            Return Me.BeginInvoke("OrdersTimeLine", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the reply and rethrows any fault raised by the call. Its results use
        ''' the same layout as the synchronous method.
        ''' </summary>
        Public Function EndOrdersTimeLine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginOrdersTimeLine. The index reads below assume
            ' the OrdersTimeLine layout of table at 0 and message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This assignment comes before the table cast, as in the synchronous form, so the
            ' message survives a failed cast.
            strMessage = CType(results(1),String)
            ' A Nothing reply gives a Nothing table, so callers that read Rows must test for
            ' Nothing first.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' AuditDelete sends one audit ID and has no return value. The caller learns the outcome
        ''' only from strMessage or from an exception raised by Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditDelete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' A Sub has no return slot, so its first ByRef parameter lands at index 0.
            Dim results() As Object = Me.Invoke("AuditDelete", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName})
            ' CType of a Nothing result leaves strMessage as Nothing rather than an empty string,
            ' so callers should handle both.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument order matches AuditDelete, with strPageName last. strMessage goes out by
        ''' value here, and the reply text is read only in EndAuditDelete.
        ''' </summary>
        Public Function BeginAuditDelete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must stay "AuditDelete" so that BeginInvoke finds the same method
            ' metadata as the synchronous call.
            Return Me.BeginInvoke("AuditDelete", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must receive the IAsyncResult from BeginAuditDelete. The single read below expects
        ''' a result array with no return slot.
        ''' </summary>
        Public Sub EndAuditDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This reads index 0 because the operation is a Sub. Copying the index from a
            ' Function's End method would read a slot one past the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' AuditDetail takes the same parameters as AuditDelete but returns a DataSet. A return
        ''' value takes index 0, so strMessage moves to index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditDetail(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataSet
            ' This call returns a DataSet rather than a DataTable. The cast throws
            ' InvalidCastException if the reply deserializes to anything else.
            Dim results() As Object = Me.Invoke("AuditDetail", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName})
            ' As elsewhere, the message is set before the return cast, so it is kept if the
            ' DataSet cast throws.
            strMessage = CType(results(1),String)
            ' The whole DataSet is handed back. This method picks no table from it, so callers
            ' must find the tables they need by name or index.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' These are the same six service arguments in the same order as AuditDetail. Only the two
        ''' async parameters are added at the end.
        ''' </summary>
        Public Function BeginAuditDetail(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditDetail", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BeginAuditDetail for the index 0 and 1 layout below to
        ''' hold.
        ''' </summary>
        Public Function EndAuditDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage is at index 1 because the DataSet holds index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' AuditSave sends eleven values, including two dates and two flags. lngAuditID is the
        ''' first ByRef parameter, which fixes its place at index 0 of the results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditSave(ByVal strAccessCode As String, ByRef lngAuditID As Long, ByVal lngLocationID As Long, ByVal dtAuditStartDate As String, ByVal dtAuditEndDate As String, ByVal bolSKUOnly As Boolean, ByVal bolSpotAudit As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' lngAuditID is in-out: the value passed is sent, and afterwards it holds what came
            ' back at index 0, with strMessage at index 1. The audit dates travel as strings, so
            ' no date format is applied or checked on this side.
            Dim results() As Object = Me.Invoke("AuditSave", New Object() {strAccessCode, lngAuditID, lngLocationID, dtAuditStartDate, dtAuditEndDate, bolSKUOnly, bolSpotAudit, strMessage, strModuleName, strUserName, strPageName})
            ' The object array holds a boxed copy of lngAuditID, so Invoke cannot change the
            ' caller's variable. This assignment is the only way the returned ID reaches it. A
            ' Nothing at index 0 converts to 0 under VB conversion rules.
            lngAuditID = CType(results(0),Long)
            ' strMessage is the second ByRef parameter, so it follows the ID at index 1.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Here lngAuditID is ByVal, so only EndAuditSave can deliver the returned ID.
        ''' </summary>
        Public Function BeginAuditSave(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngLocationID As Long, ByVal dtAuditStartDate As String, ByVal dtAuditEndDate As String, ByVal bolSKUOnly As Boolean, ByVal bolSpotAudit As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The object array is matched to the message by position. The two Boolean flags must
            ' sit between dtAuditEndDate and strMessage exactly as in AuditSave, or the server
            ' reads them as other elements.
            Return Me.BeginInvoke("AuditSave", New Object() {strAccessCode, lngAuditID, lngLocationID, dtAuditStartDate, dtAuditEndDate, bolSKUOnly, bolSpotAudit, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both ByRef values must be passed, and they are filled in this order: ID first, then
        ''' message.
        ''' </summary>
        Public Sub EndAuditSave(ByVal asyncResult As System.IAsyncResult, ByRef lngAuditID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The ID the server returns replaces whatever the caller's variable held, including
            ' the value that was sent in BeginAuditSave.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Each call carries one lngSKUID. The ID read back at index 0 overwrites the caller's
        ''' lngAuditID, so a loop that reuses one variable sends the updated value on its next call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditSKUsSave(ByVal strAccessCode As String, ByRef lngAuditID As Long, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' The layout matches AuditSave: lngAuditID comes back at index 0 and strMessage at
            ' index 1, even though the call carries a single SKU.
            Dim results() As Object = Me.Invoke("AuditSKUsSave", New Object() {strAccessCode, lngAuditID, lngSKUID, strMessage, strModuleName, strUserName, strPageName})
            ' As in AuditSave, this explicit copy-back is needed because the array holds only a
            ' boxed copy of the Long.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngAuditID and lngSKUID are both Long and sit next to each other. Swapping them would
        ''' still compile, but each value would reach the other element.
        ''' </summary>
        Public Function BeginAuditSKUsSave(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditSKUsSave", New Object() {strAccessCode, lngAuditID, lngSKUID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BeginAuditSKUsSave. Both ByRef outputs are set here, ID
        ''' first.
        ''' </summary>
        Public Sub EndAuditSKUsSave(ByVal asyncResult As System.IAsyncResult, ByRef lngAuditID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply missing the ID converts to 0 and replaces the caller's audit ID.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' RecordApplicationLog takes no module or page name and ends with strMessage. The object
        ''' array below keeps exactly that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecordApplicationLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordApplicationLog(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal strUserName As String, ByRef strMessage As String)
            ' strMessage is the last parameter but still index 0 of the results, because it is the
            ' only ByRef value.
            Dim results() As Object = Me.Invoke("RecordApplicationLog", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, strUserName, strMessage})
            ' This copy-back is the only result. The call returns no value, so the logging outcome
            ' shows only in strMessage or in an exception.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage stays in last place among the service arguments. callback and asyncState
        ''' always follow it, as in every Begin method here.
        ''' </summary>
        Public Function BeginRecordApplicationLog(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RecordApplicationLog", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginRecordApplicationLog. It returns only the message at index
        ''' 0.
        ''' </summary>
        Public Sub EndRecordApplicationLog(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' intErrorLineNumber and strErrorProcedure are inserted between strErrorMessage and
        ''' strUserName. This is a separate operation with its own action URI, not an overload of
        ''' RecordApplicationLog on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecordApplicationLogWithDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordApplicationLogWithDetail(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal intErrorLineNumber As Integer, ByVal strErrorProcedure As String, ByVal strUserName As String, ByRef strMessage As String)
            ' intErrorLineNumber is an Integer and serializes as xs:int, while the ID parameters
            ' elsewhere in this class are Long.
            Dim results() As Object = Me.Invoke("RecordApplicationLogWithDetail", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, intErrorLineNumber, strErrorProcedure, strUserName, strMessage})
            ' strMessage is still the only ByRef value, so it is at index 0 even though eight
            ' values are sent.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Integer line number sits fifth in the argument list. Passing a Long variable there
        ''' compiles under Option Strict Off and narrows silently, and it throws OverflowException
        ''' if the value is out of Integer range.
        ''' </summary>
        Public Function BeginRecordApplicationLogWithDetail(ByVal strAccessCode As String, ByVal strController As String, ByVal strControllerFunction As String, ByVal strErrorMessage As String, ByVal intErrorLineNumber As Integer, ByVal strErrorProcedure As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RecordApplicationLogWithDetail", New Object() {strAccessCode, strController, strControllerFunction, strErrorMessage, intErrorLineNumber, strErrorProcedure, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginRecordApplicationLogWithDetail. As with the other Subs,
        ''' the message is read from index 0.
        ''' </summary>
        Public Sub EndRecordApplicationLogWithDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' All paging, filter and sort values are sent as given. Nothing here checks that
        ''' intStartRec is below intEndRec or that sortdir and sortcolumn hold particular values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ErrorLogGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ErrorLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent as well as received, so whatever the caller passes is part
            ' of the request. strPageName comes before strUserName here, unlike most other calls,
            ' so arguments must follow this signature rather than the usual pattern.
            Dim results() As Object = Me.Invoke("ErrorLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The layout is table at 0, intTotalRecCount at 1 and strMessage at 2, following the
            ' order of the ByRef parameters.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is at index 2 because the table and intTotalRecCount take the first two
            ' slots.
            strMessage = CType(results(2),String)
            ' The table is cast last, so both the count and the message are already set if this
            ' cast fails.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here. Reading them back needs
        ''' EndErrorLogGridView called with two ByRef variables.
        ''' </summary>
        Public Function BeginErrorLogGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ErrorLogGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BeginErrorLogGridView. The three-slot layout below
        ''' matches only that operation.
        ''' </summary>
        Public Function EndErrorLogGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Under VB conversion rules, a Nothing count converts to 0, so a missing count reads
            ' as zero rather than raising an error.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is taken from index 2, after the count.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' CheckStatus sends a barcode and a device ID and returns a DataTable. Like
        ''' ErrorLogGridView, it puts strPageName before the user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckStatus(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' This call spells the parameter strUsername. XML element names are case-sensitive, so
            ' aligning it with strUserName elsewhere would change the element name sent.
            Dim results() As Object = Me.Invoke("CheckStatus", New Object() {strAccessCode, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is at index 1 because the table holds index 0.
            strMessage = CType(results(1),String)
            ' A Nothing reply returns a Nothing table rather than an empty one.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The user name is last here, spelled strUsername, matching the synchronous signature.
        ''' </summary>
        Public Function BeginCheckStatus(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckStatus", New Object() {strAccessCode, strBarcode, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginCheckStatus. The layout is table at 0 and message at 1.
        ''' </summary>
        Public Function EndCheckStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strRTI, strRelatedItem and strReference are sent unchanged, and the only reply is
        ''' strMessage. The two Long IDs sit between strReference and strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal intLocationID As Long, ByVal intDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' intLocationID and intDeviceID are declared Long despite their prefix, so they
            ' serialize as xs:long. Changing them to Integer would alter the message schema.
            Dim results() As Object = Me.Invoke("AssociateRTI", New Object() {strAccessCode, strRTI, strRelatedItem, strReference, intLocationID, intDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' This is the sole result, taken from index 0 since the call has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' intLocationID and intDeviceID are both Long and adjacent, so swapping them compiles but
        ''' sends each value under the other's element name.
        ''' </summary>
        Public Function BeginAssociateRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal intLocationID As Long, ByVal intDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociateRTI", New Object() {strAccessCode, strRTI, strRelatedItem, strReference, intLocationID, intDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginAssociateRTI. It returns only the message.
        ''' </summary>
        Public Sub EndAssociateRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The three Long values after strHumanReadable (lngQuantity, lngLocationID, lngDeviceID)
        ''' must keep this order. Swapping same-typed arguments compiles but delivers them to the
        ''' wrong elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommissionRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommissionRTI(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strRTI and strHumanReadable are sent exactly as given, with no trimming or
            ' validation on this side.
            Dim results() As Object = Me.Invoke("CommissionRTI", New Object() {strAccessCode, lngSKUID, strRTI, strHumanReadable, lngQuantity, lngLocationID, lngDeviceID, strReference, strMessage, strModuleName, strPageName, strUsername})
            ' This is the only reply. CommissionRTI returns no label or ID, so the outcome is
            ' known only through strMessage or an exception.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The twelve service arguments mirror CommissionRTI in order, with callback and asyncState
        ''' appended.
        ''' </summary>
        Public Function BeginCommissionRTI(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strReference As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommissionRTI", New Object() {strAccessCode, lngSKUID, strRTI, strHumanReadable, lngQuantity, lngLocationID, lngDeviceID, strReference, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginCommissionRTI. The message is at index 0.
        ''' </summary>
        Public Sub EndCommissionRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The barcode range is given as strings through strPrefix, strStartingBarcode and
        ''' strEndingBarcode. No parsing, range check or ordering is applied on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommissionRTIGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommissionRTIGroup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strPrefix As String, ByVal strStartingBarcode As String, ByVal strEndingBarcode As String, ByVal bolGenerateMasterLabel As Boolean, ByRef strMasterLabel As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMasterLabel is in-out: it is sent with the request and replaced by results(0)
            ' afterwards, whatever the value of bolGenerateMasterLabel.
            Dim results() As Object = Me.Invoke("CommissionRTIGroup", New Object() {strAccessCode, lngSKUID, strPrefix, strStartingBarcode, strEndingBarcode, bolGenerateMasterLabel, strMasterLabel, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' strMasterLabel is the first ByRef parameter, so it takes index 0, and strMessage
            ' moves to index 1.
            strMasterLabel = CType(results(0),String)
            ' The message follows the label, in the order of the ByRef parameters.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' strMasterLabel is sent by value here. The label returned for this call is read only in
        ''' EndCommissionRTIGroup.
        ''' </summary>
        Public Function BeginCommissionRTIGroup(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strPrefix As String, ByVal strStartingBarcode As String, ByVal strEndingBarcode As String, ByVal bolGenerateMasterLabel As Boolean, ByVal strMasterLabel As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommissionRTIGroup", New Object() {strAccessCode, lngSKUID, strPrefix, strStartingBarcode, strEndingBarcode, bolGenerateMasterLabel, strMasterLabel, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs are filled from the reply in order: label first, then message.
        ''' </summary>
        Public Sub EndCommissionRTIGroup(ByVal asyncResult As System.IAsyncResult, ByRef strMasterLabel As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The returned label overwrites the caller's variable, even when
            ' bolGenerateMasterLabel was False in the request.
            strMasterLabel = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' CommodityRTI takes no strPageName. Its array has seven values and ends with
        ''' strModuleName and strUsername.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommodityRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommodityRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strCommodityCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("CommodityRTI", New Object() {strAccessCode, strBarcode, strCommodityCode, lngLocationID, strMessage, strModuleName, strUsername})
            ' The message is at index 0 because this call returns no value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Watch the argument order: strMessage comes before strModuleName, and no page name is
        ''' present.
        ''' </summary>
        Public Function BeginCommodityRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strCommodityCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommodityRTI", New Object() {strAccessCode, strBarcode, strCommodityCode, lngLocationID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginCommodityRTI. It reads the message only.
        ''' </summary>
        Public Sub EndCommodityRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ConfirmShipment sends a shipment ID and the strConfirmBy text. Neither is checked here,
        ''' and the reply is only strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConfirmShipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ConfirmShipment(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strConfirmBy As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("ConfirmShipment", New Object() {strAccessCode, lngShipmentID, strConfirmBy, strMessage, strModuleName, strPageName, strUsername})
            ' The message is taken from index 0, since the call has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strConfirmBy sits between lngShipmentID and strMessage, matching the synchronous form.
        ''' </summary>
        Public Function BeginConfirmShipment(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strConfirmBy As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ConfirmShipment", New Object() {strAccessCode, lngShipmentID, strConfirmBy, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must be paired with BeginConfirmShipment. The single output is at index 0.
        ''' </summary>
        Public Sub EndConfirmShipment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' MarkDelivered sends only the shipment ID plus the usual module, page and user names. Its
        ''' outcome is reported through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarkDelivered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarkDelivered(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke blocks the calling thread until the reply arrives or the protocol Timeout
            ' elapses.
            Dim results() As Object = Me.Invoke("MarkDelivered", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' This copy-back is needed because the array holds the string reference the caller
            ' passed, not the caller's variable, so Invoke cannot reassign the variable itself.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

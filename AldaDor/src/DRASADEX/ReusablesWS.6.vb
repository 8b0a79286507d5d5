' Client-side SOAP proxy calls for a remote service covering trailer shipment assignment and
' status, cycle counts (paged grid, detail, save, delete, import, comments, attachments), shipment
' checks and a generic table lookup. Each operation comes as a synchronous method plus a Begin/End
' pair: the synchronous method packs its arguments into an object array for Invoke, while Begin
' hands the same array to BeginInvoke and its End counterpart unpacks the reply. Unpacking relies
' on one convention throughout: slot 0 holds the return value when there is one, followed by the
' ByRef parameters in declaration order. Every call shares the base class's connection settings,
' so URL, credentials and timeout must be set before the first call.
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
        ''' Starts the assign-to call without blocking. The message is passed ByVal here because the
        ''' reply value only becomes available from EndTrailerShipmentsAssignTo.
        ''' </summary>
        Public Function BeginTrailerShipmentsAssignTo(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal lngAssignToID As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke locates the operation by this name string, so it must match the
            ' attributed synchronous method exactly. The array order must follow that method's
            ' parameter order, because values are mapped by position.
            Return Me.BeginInvoke("TrailerShipmentsAssignTo", New Object() {strAccessCode, intTrailerShipmentID, lngAssignToID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginTrailerShipmentsAssignTo. EndInvoke
        ''' blocks until the reply arrives if it has not yet, and raises any SOAP fault here rather
        ''' than in Begin.
        ''' </summary>
        Public Function EndTrailerShipmentsAssignTo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the first ByRef value after the Boolean return, so a reply of {True,
            ' "Done"} sets strMessage to "Done" and returns True.
            strMessage = CType(results(1),String)
            ' CType of a Nothing slot to Boolean yields False, so a missing return value reads as
            ' failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped style: all parameters travel inside one element named after the
        ''' operation, in the namespace set by RequestNamespace, and the reply is read the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsNoTrailer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrailerShipmentsNoTrailer(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' strMessage is sent in the request as well as read back, since ByRef parameters are
            ' serialized both ways; whatever the caller put in it is therefore overwritten on
            ' return.
            Dim results() As Object = Me.Invoke("TrailerShipmentsNoTrailer", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName})
            ' The message must be read from slot 1 before returning, otherwise the caller's ByRef
            ' variable keeps its outgoing value.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of TrailerShipmentsNoTrailer; pair it with
        ''' EndTrailerShipmentsNoTrailer, passing the returned IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerShipmentsNoTrailer(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsNoTrailer", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same slot layout as the synchronous call: 0 is the Boolean result and 1 is the
        ''' message.
        ''' </summary>
        Public Function EndTrailerShipmentsNoTrailer(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Differs from TrailerShipmentsNoTrailer only in the operation name, so the two calls can
        ''' be confused if the SOAP action string and the Invoke name fall out of step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentsNoTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrailerShipmentsNoTime(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' A SOAP fault from the server surfaces here as an exception, in which case strMessage
            ' is left untouched.
            Dim results() As Object = Me.Invoke("TrailerShipmentsNoTime", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of TrailerShipmentsNoTime; callback runs when the reply arrives, and
        ''' asyncState is handed back through the IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerShipmentsNoTime(ByVal strAccessCode As String, ByVal intTrailerShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentsNoTime", New Object() {strAccessCode, intTrailerShipmentID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0 as the Boolean result and slot 1 as the message, matching the synchronous
        ''' method.
        ''' </summary>
        Public Function EndTrailerShipmentsNoTime(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Paged grid query: intStartRec and intEndRec bound the requested rows, filterDynamic,
        ''' sortcolumn and sortdir are passed through unchanged, and intTotalRecCount comes back
        ''' with the full row count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CycleCountGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are included in the request because they are ByRef;
            ' their incoming values are sent but replaced from the reply.
            Dim results() As Object = Me.Invoke("CycleCountGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters, the count lands in slot 1 and the message in slot 2. A
            ' reply of {table, 57, ""} gives intTotalRecCount = 57 and returns the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable is rebuilt from the serialized reply; if the server sends none, CType
            ' leaves Nothing, so callers should check before binding.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the count and message ByVal because their reply values are only delivered through
        ''' EndCycleCountGridView.
        ''' </summary>
        Public Function BeginCycleCountGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intPreferredLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountGridView", New Object() {strAccessCode, intStartRec, intEndRec, intPreferredLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must use the same slot order as the synchronous call (table 0, count 1, message 2);
        ''' swapping the indexes would make the Integer cast fail on the string.
        ''' </summary>
        Public Function EndCycleCountGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count is read before the message to match the slot layout described above.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply can carry several related tables
        ''' for one cycle count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CycleCountDetail(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' Only strMessage is ByRef here, so the reply has two slots: the DataSet, then the
            ' message.
            Dim results() As Object = Me.Invoke("CycleCountDetail", New Object() {strAccessCode, intCycleCountID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CycleCountDetail; complete it with EndCycleCountDetail.
        ''' </summary>
        Public Function BeginCycleCountDetail(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountDetail", New Object() {strAccessCode, intCycleCountID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is cast to DataSet and slot 1 to String, matching CycleCountDetail.
        ''' </summary>
        Public Function EndCycleCountDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A Sub with no return value, so the only reply content is the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub CycleCountSave(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByVal intPreferredLocationID As Integer, ByVal dtCycleDate As Date, ByVal intSKUID As Integer, ByVal intCycleCount As Integer, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' dtCycleDate is serialized as an XML dateTime, and all three integers go as int
            ' elements, in the order the signature declares.
            Dim results() As Object = Me.Invoke("CycleCountSave", New Object() {strAccessCode, intCycleCountID, intPreferredLocationID, dtCycleDate, intSKUID, intCycleCount, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value the message occupies slot 0, not 1, unlike the Function-style
            ' methods in this class.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of CycleCountSave; callers receive the message only via
        ''' EndCycleCountSave.
        ''' </summary>
        Public Function BeginCycleCountSave(ByVal strAccessCode As String, ByVal intCycleCountID As Integer, ByVal intPreferredLocationID As Integer, ByVal dtCycleDate As Date, ByVal intSKUID As Integer, ByVal intCycleCount As Integer, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountSave", New Object() {strAccessCode, intCycleCountID, intPreferredLocationID, dtCycleDate, intSKUID, intCycleCount, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, because CycleCountSave has no return value.
        ''' </summary>
        Public Sub EndCycleCountSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes the ID as Long, so it is sent as a long element, whereas CycleCountDetail and
        ''' CycleCountSave send their cycle count IDs as Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub CycleCountDelete(ByVal strAccessCode As String, ByVal lngCycleCountID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The reply again has only the message, which sits in slot 0.
            Dim results() As Object = Me.Invoke("CycleCountDelete", New Object() {strAccessCode, lngCycleCountID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of CycleCountDelete; the Long ID is carried through unchanged.
        ''' </summary>
        Public Function BeginCycleCountDelete(ByVal strAccessCode As String, ByVal lngCycleCountID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountDelete", New Object() {strAccessCode, lngCycleCountID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, matching the Sub-style layout of CycleCountDelete.
        ''' </summary>
        Public Sub EndCycleCountDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The count date, status, count and SKU are all sent as strings, so any parsing or
        ''' validation of them happens on the server, not in this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCountImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CycleCountImport(ByVal strAccessCode As String, ByVal strCycleCountDate As String, ByVal strStatus As String, ByVal strCycleCount As String, ByVal strSKU As String, ByVal lngLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order must follow the declared parameters, because the wrapped message
            ' maps these values to elements by position.
            Dim results() As Object = Me.Invoke("CycleCountImport", New Object() {strAccessCode, strCycleCountDate, strStatus, strCycleCount, strSKU, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The only ByRef parameter is the message, so it sits in slot 1 after the returned
            ' DataTable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CycleCountImport; finish it with EndCycleCountImport to get the
        ''' table and message.
        ''' </summary>
        Public Function BeginCycleCountImport(ByVal strAccessCode As String, ByVal strCycleCountDate As String, ByVal strStatus As String, ByVal strCycleCount As String, ByVal strSKU As String, ByVal lngLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCountImport", New Object() {strAccessCode, strCycleCountDate, strStatus, strCycleCount, strSKU, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the DataTable and slot 1 the message, as in the synchronous call.
        ''' </summary>
        Public Function EndCycleCountImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns two values through ByRef parameters: intCycleCountHistoryID, then strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCount_AddComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub CycleCount_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intCycleCountID As Integer, ByRef intCycleCountHistoryID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intCycleCountHistoryID is sent as part of the request as well, but its outgoing
            ' value is replaced from the reply.
            Dim results() As Object = Me.Invoke("CycleCount_AddComment", New Object() {strAccessCode, strComment, intCycleCountID, intCycleCountHistoryID, strMessage, strModuleName, strPageName, strUserName})
            ' Because this is a Sub, the history ID comes first in slot 0 and the message in slot
            ' 1. A reply of {812, ""} sets the ID to 812, which can then be passed to
            ' CycleCount_SaveAttachment as cyclecounthistoryid.
            intCycleCountHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of CycleCount_AddComment; the new history ID is available only from
        ''' EndCycleCount_AddComment.
        ''' </summary>
        Public Function BeginCycleCount_AddComment(ByVal strAccessCode As String, ByVal strComment As String, ByVal intCycleCountID As Integer, ByVal intCycleCountHistoryID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCount_AddComment", New Object() {strAccessCode, strComment, intCycleCountID, intCycleCountHistoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills both ByRef outputs using the same order as the synchronous call: ID from slot 0,
        ''' message from slot 1.
        ''' </summary>
        Public Sub EndCycleCount_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef intCycleCountHistoryID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intCycleCountHistoryID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Records an attachment against a comment history ID, taking the ID as Long. Only the file
        ''' name and storage path strings are sent; the file content itself is not part of this
        ''' call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleCount_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub CycleCount_SaveAttachment(ByVal strAccessCode As String, ByVal cyclecounthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The message is the only ByRef parameter and there is no return value, so the reply
            ' has one slot.
            Dim results() As Object = Me.Invoke("CycleCount_SaveAttachment", New Object() {strAccessCode, cyclecounthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of CycleCount_SaveAttachment; complete it with
        ''' EndCycleCount_SaveAttachment.
        ''' </summary>
        Public Function BeginCycleCount_SaveAttachment(ByVal strAccessCode As String, ByVal cyclecounthistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleCount_SaveAttachment", New Object() {strAccessCode, cyclecounthistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, as in the synchronous call.
        ''' </summary>
        Public Sub EndCycleCount_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same paging contract as CycleCountGridView, but the location ID comes first, as a Long,
        ''' ahead of the row bounds. Callers copying arguments between the two methods must reorder
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CheckShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order differs from CycleCountGridView in its second through fourth
            ' elements, matching this method's own signature.
            Dim results() As Object = Me.Invoke("CheckShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count is read from slot 1 and message from slot 2, after the table in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of CheckShipmentGridView, with the same argument order.
        ''' </summary>
        Public Function BeginCheckShipmentGridView(ByVal strAccessCode As String, ByVal lngPreferredLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckShipmentGridView", New Object() {strAccessCode, lngPreferredLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks table, count and message from slots 0, 1 and 2.
        ''' </summary>
        Public Function EndCheckShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a single DataTable for one trailer shipment, identified by a Long ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckShipmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CheckShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the message is ByRef, so the reply holds the table followed by the message.
            Dim results() As Object = Me.Invoke("CheckShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of CheckShipmentDetail; complete it with EndCheckShipmentDetail.
        ''' </summary>
        Public Function BeginCheckShipmentDetail(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckShipmentDetail", New Object() {strAccessCode, lngTrailerShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is cast to DataTable and slot 1 to String.
        ''' </summary>
        Public Function EndCheckShipmentDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged list of line items under one trailer shipment: the shipment ID narrows the rows
        ''' before the start/end bounds, filter and sort are applied on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckShipmentLineItemGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CheckShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Both the count and the message are ByRef, so the reply carries three slots in the
            ' usual order.
            Dim results() As Object = Me.Invoke("CheckShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' A reply of {table, 0, ""} gives a count of 0, and an empty or Nothing table,
            ' depending on what the server sends.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of CheckShipmentLineItemGridView.
        ''' </summary>
        Public Function BeginCheckShipmentLineItemGridView(ByVal strAccessCode As String, ByVal lngTrailerShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckShipmentLineItemGridView", New Object() {strAccessCode, lngTrailerShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same three-slot unpacking as the synchronous line-item query.
        ''' </summary>
        Public Function EndCheckShipmentLineItemGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike every other call here, the table name comes before the access code, so positional
        ''' callers must not assume strAccessCode is the first argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCommonAllRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetCommonAllRecords(ByVal strtableName As String, ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The table name is sent as a plain string; the proxy does not check it in any way.
            Dim results() As Object = Me.Invoke("GetCommonAllRecords", New Object() {strtableName, strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Message from slot 1, DataTable from slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of GetCommonAllRecords, keeping the table-name-first order.
        ''' </summary>
        Public Function BeginGetCommonAllRecords(ByVal strtableName As String, ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCommonAllRecords", New Object() {strtableName, strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetCommonAllRecords with the same slot layout as the synchronous call.
        ''' </summary>
        Public Function EndGetCommonAllRecords(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

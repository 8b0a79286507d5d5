' Forwards inventory, SKU relationship, SKU history, audit import, SKU demand and master label
' requests to a remote SOAP web service, and hands back DataTables, DataSets and status text. Each
' operation has a blocking method that calls Invoke, and a Begin method that starts the same
' request with BeginInvoke. Most operations also have an End method that takes the returned
' IAsyncResult and unpacks the reply. Arguments travel as a positional object array whose order
' must match the service's parameter order. Replies come back as an object array with the return
' value first and the ByRef values after it in declared order. Every operation sends an access
' code, a module name and a user name, and reports back through strMessage.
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
        ''' The action and the request and response namespaces in this attribute must match the
        ''' service's contract. Literal use with Wrapped style puts every argument under one element
        ''' named after the operation, with each argument as a child element named after its
        ''' parameter. So renaming a parameter changes the XML element the server reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_partnumber As String, ByVal filter_description As String, ByVal filter_category As String, ByVal filter_subcategory As String, ByVal filter_dimensions As String, ByVal filter_quantity As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Arguments are matched by position, so this array must keep the service's parameter
            ' order. The three ByRef arguments are also sent with their current values, then
            ' replaced from the reply below. Invoke blocks until the response arrives. It throws a
            ' SoapException on a server fault, which leaves the ByRef arguments as they were.
            Dim results() As Object = Me.Invoke("InventoryGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filter_partnumber, filter_description, filter_category, filter_subcategory, filter_dimensions, filter_quantity, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName})
            ' The reply puts the return value at index 0 and the ByRef values after it in declared
            ' order. For example, a reply of {table, 250, 13, empty string} sets intTotalRecCount
            ' to 250, intTotalPageCount to 13 and strMessage to empty. If an element comes back as
            ' Nothing, CType turns it into 0 for the integers.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            ' The table is read last, so all three outputs are already set when it returns. A
            ' Nothing element gives Nothing rather than an empty table, so callers need to check
            ' for it before binding.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The values that are ByRef in the blocking call
        ''' are ByVal here: they are only sent, and the caller's variables are not updated. callback
        ''' runs once the reply arrives, and asyncState is carried on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginInventoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_partnumber As String, ByVal filter_description As String, ByVal filter_category As String, ByVal filter_subcategory As String, ByVal filter_dimensions As String, ByVal filter_quantity As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filter_partnumber, filter_description, filter_category, filter_subcategory, filter_dimensions, filter_quantity, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginInventoryGridView. EndInvoke waits if the call
        ''' is still running and rethrows any fault or transport error here, before any ByRef output
        ''' is written.
        ''' </summary>
        Public Function EndInventoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as the blocking call: 1 is the record count, 2 the page
            ' count and 3 the message.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipStatus(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is the only ByRef parameter, so the reply has two items: the table at
            ' index 0 and the message at index 1.
            Dim results() As Object = Me.Invoke("SKURelationshipStatus", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage goes out as an input value. Its reply value reaches the caller only through
        ''' EndSKURelationshipStatus.
        ''' </summary>
        Public Function BeginSKURelationshipStatus(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURelationshipStatus", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKURelationshipStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from index 1, behind the returned table, matching the blocking
            ' call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngPreferredLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The page is given as start and end record numbers, not as a page size. The reply
            ' returns only a record count, with no page count as InventoryGridView has.
            ' filterDynamic is passed to the service as an unparsed string.
            Dim results() As Object = Me.Invoke("SKURelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngPreferredLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' intTotalRecCount and strMessage are the only ByRef parameters, in that order, so
            ' they sit at indexes 1 and 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKURelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngPreferredLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are sent with the values given but are not written
            ' back. Their reply values come from EndSKURelationshipGridView.
            Return Me.BeginInvoke("SKURelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngPreferredLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKURelationshipGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: count at index 1, message at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipDetail(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' This operation returns a DataSet rather than a DataTable, so the reply can hold
            ' several tables. results(0) is cast to DataSet, and CType throws InvalidCastException
            ' if the element is some other type.
            Dim results() As Object = Me.Invoke("SKURelationshipDetail", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginSKURelationshipDetail(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The relationship ID goes out as a Long in the second position, as in the blocking
            ' call. The message is sent but not updated here.
            Return Me.BeginInvoke("SKURelationshipDetail", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKURelationshipDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This one is a Sub, so the response carries no return element, only the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipSaveStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipSaveStatus(ByVal strAccessCode As String, ByVal intSKUAvailableID As Integer, ByVal intStatus As Integer, ByVal strNotes As String, ByVal strUserName As String, ByVal FullfillmentInvID As Integer, ByVal MinOrdQty As Integer, ByVal Multiples As Integer, ByVal DemandBucketID As Integer, ByRef strMessage As String, ByVal strModuleName As String)
            ' Eleven arguments go in the order the service expects. The IDs and quantities
            ' (FullfillmentInvID, MinOrdQty, Multiples, DemandBucketID) are sent as given, with no
            ' range checks on this side.
            Dim results() As Object = Me.Invoke("SKURelationshipSaveStatus", New Object() {strAccessCode, intSKUAvailableID, intStatus, strNotes, strUserName, FullfillmentInvID, MinOrdQty, Multiples, DemandBucketID, strMessage, strModuleName})
            ' With no return value, the reply array starts with the ByRef values, so the message
            ' is at index 0 rather than 1 as in the Function calls.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKURelationshipSaveStatus(ByVal strAccessCode As String, ByVal intSKUAvailableID As Integer, ByVal intStatus As Integer, ByVal strNotes As String, ByVal strUserName As String, ByVal FullfillmentInvID As Integer, ByVal MinOrdQty As Integer, ByVal Multiples As Integer, ByVal DemandBucketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the status save without blocking. The outcome message is available only after
            ' EndSKURelationshipSaveStatus.
            Return Me.BeginInvoke("SKURelationshipSaveStatus", New Object() {strAccessCode, intSKUAvailableID, intStatus, strNotes, strUserName, FullfillmentInvID, MinOrdQty, Multiples, DemandBucketID, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        Public Sub EndSKURelationshipSaveStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, as in the blocking Sub, because there is no return value ahead of the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipsHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipsHistory(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUAvailableID As Integer, ByRef TotalRecordCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' StartRec and EndRec bound the page of history rows for one intSKUAvailableID.
            ' TotalRecordCount goes out with its current value and comes back at index 1, followed
            ' by the message at index 2.
            Dim results() As Object = Me.Invoke("SKURelationshipsHistory", New Object() {strAccessCode, StartRec, EndRec, intSKUAvailableID, TotalRecordCount, strMessage, strModuleName, strUserName})
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKURelationshipsHistory(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUAvailableID As Integer, ByVal TotalRecordCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The positional order here must stay identical to the blocking call, including
            ' TotalRecordCount, which is sent even though its value is only an output there.
            Return Me.BeginInvoke("SKURelationshipsHistory", New Object() {strAccessCode, StartRec, EndRec, intSKUAvailableID, TotalRecordCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndSKURelationshipsHistory(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total history row count and index 2 the message, behind the table at
            ' index 0.
            TotalRecordCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditImport(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strRTI As String, ByVal strReference As String, ByVal strStatus As String, ByVal strDateTime As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' strDateTime, strStatus and strRTI are sent as plain text, so their format is
            ' whatever the caller builds. Nothing here parses or validates them before sending.
            Dim results() As Object = Me.Invoke("AuditImport", New Object() {strAccessCode, lngAuditID, strRTI, strReference, strStatus, strDateTime, strMessage, strModuleName, strUserName, strPageName})
            ' This Sub has no return value, so the message is the first reply element.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAuditImport(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strRTI As String, ByVal strReference As String, ByVal strStatus As String, ByVal strDateTime As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strPageName is the last argument here, after the user name. This differs from
            ' several other calls and must follow this signature's order.
            Return Me.BeginInvoke("AuditImport", New Object() {strAccessCode, lngAuditID, strRTI, strReference, strStatus, strDateTime, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndAuditImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 0, as in AuditImport.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTIImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTIImport(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Unlike AuditImport, this call returns a table along with the message, so the message
            ' moves to index 1.
            Dim results() As Object = Me.Invoke("AuditRTIImport", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginAuditRTIImport(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditRTIImport", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndAuditRTIImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: table at index 0, message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandImportDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDemandImportDelete(ByVal strAccessCode As String, ByVal locationid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' locationid is an Integer here, so it is serialized as a 32-bit value.
            ' InventoryGridView, AuditRTIImport and MasterLabelSave send their location IDs as
            ' Long. The reply holds only the message, at index 0.
            Dim results() As Object = Me.Invoke("SKUDemandImportDelete", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKUDemandImportDelete(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five arguments in the same order as the blocking delete call.
            Return Me.BeginInvoke("SKUDemandImportDelete", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndSKUDemandImportDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDemandInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Has the same five-argument shape as SKUDemandImportDelete and SKUExceptionInsert.
            ' Only the operation name given to Invoke and in the attribute tells them apart, so
            ' both strings must be changed together.
            Dim results() As Object = Me.Invoke("SKUDemandInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKUDemandInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string passed here must match the one in the blocking call's
            ' attribute, or the request goes to a different service operation.
            Return Me.BeginInvoke("SKUDemandInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndSKUDemandInsert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' There is no return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUExceptionInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUExceptionInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' The message comes back at index 0, since this Sub returns nothing else.
            Dim results() As Object = Me.Invoke("SKUExceptionInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginSKUExceptionInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the exception insert without blocking. The message reaches the caller through
            ' EndSKUExceptionInsert.
            Return Me.BeginInvoke("SKUExceptionInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndSKUExceptionInsert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelSave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' A device ID is sent together with the location. strUsername comes before strMessage
            ' here, so this array follows this signature, not the order used by most other calls.
            ' The saved result comes back as a table at index 0, with the message at index 1.
            Dim results() As Object = Me.Invoke("MasterLabelSave", New Object() {strAccessCode, lngLocationID, lngDeviceID, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginMasterLabelSave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the same argument order as MasterLabelSave, with strUsername fourth and
            ' strMessage fifth.
            Return Me.BeginInvoke("MasterLabelSave", New Object() {strAccessCode, lngLocationID, lngDeviceID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndMasterLabelSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes the same paging, status filter and sort arguments as SKURelationshipGridView,
            ' minus the preferred location. So the reply has the same layout: table, record count,
            ' message.
            Dim results() As Object = Me.Invoke("MasterLabelGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginMasterLabelGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The record count and message are sent as input values only. Their reply values are
            ' read in EndMasterLabelGridView.
            Return Me.BeginInvoke("MasterLabelGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndMasterLabelGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1 and message at index 2, behind the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelDetails(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strMasterLabel As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' Both a numeric UID and a label string are sent on every call. This code does not
            ' check that either one is set. The reply is a DataSet at index 0 with the message at
            ' index 1.
            Dim results() As Object = Me.Invoke("MasterLabelDetails", New Object() {strAccessCode, intMasterLabelUID, strMasterLabel, strUsername, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginMasterLabelDetails(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strMasterLabel As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the MasterLabelDetails request without blocking. Passing the returned handle
            ' to EndInvoke yields an array with the DataSet at index 0 and the message at index 1,
            ' the same layout the blocking call reads.
            Return Me.BeginInvoke("MasterLabelDetails", New Object() {strAccessCode, intMasterLabelUID, strMasterLabel, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace

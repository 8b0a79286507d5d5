' Client-side proxy methods send SOAP requests about SKU categories and subcategories, their SKU
' listings, repairs and schedules to a remote web service, and unpack the replies. Each operation
' has a blocking call built on the base class's Invoke, and most also have a Begin/End pair built
' on BeginInvoke and EndInvoke; an End method must receive the IAsyncResult returned by the
' matching Begin. Arguments travel as an object array whose order must match the parameter order
' of the synchronous method. The reply array holds the return value first, then the ByRef values
' in declaration order. Endpoint URL, credentials and timeout live on the base class instance, so
' every method here shares those settings.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts SKUCategorySave without blocking and returns at once with a handle for
        ''' EndSKUCategorySave. strMessage is ByVal here because only its outgoing value matters
        ''' now; its reply value comes back through the End method. BeginInvoke looks up the SOAP
        ''' action and element layout by the method-name string, so the string must match the
        ''' synchronous method's name exactly, or the call fails before any request is sent.
        ''' </summary>
        Public Function BeginSKUCategorySave(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strSKUCategory As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategorySave", New Object() {strAccessCode, lngSKUCategoryID, strSKUCategory, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by BeginSKUCategorySave completes, and rethrows any
        ''' fault that request raised. Calling it twice with the same handle, or with a handle from
        ''' a different Begin method, is not supported by the base class.
        ''' </summary>
        Public Sub EndSKUCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so the single ByRef output, strMessage, sits at
            ' index 0 of the reply array rather than index 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header and wraps the parameters in an element named
        ''' after the operation, in the given namespace, as literal XML. Changing any of these
        ''' values breaks matching with the service contract even though the code still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage is sent along with the inputs because a ByRef parameter is serialized in
            ' both directions. If the service returns a fault, Invoke throws a SoapException, a
            ' transport failure raises a WebException, and in both cases strMessage keeps the
            ' caller's old value.
            Dim results() As Object = Me.Invoke("SKUCategoryDelete", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' In a Sub the reply has no return element, so strMessage is at index 0. In the
            ' Function variants the same kind of value moves to index 1 or 2.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of SKUCategoryDelete. The argument array must list the same six values
        ''' in the same order as the synchronous call, because values are bound to element names by
        ''' position.
        ''' </summary>
        Public Function BeginSKUCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryDelete", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginSKUCategoryDelete request; any SOAP fault or network error surfaces
        ''' here rather than in the Begin call.
        ''' </summary>
        Public Sub EndSKUCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches the category list as a single DataTable. The table's schema travels inside the
        ''' reply, so its columns depend entirely on what the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The DataTable is the return value and therefore index 0. strMessage, the only ByRef,
            ' follows at index 1; swapping the two indexes would make both casts throw
            ' InvalidCastException.
            strMessage = CType(results(1),String)
            ' A null reply element yields Nothing rather than an empty table, so callers must
            ' check before binding or reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same reply layout as SKUCategoryList: table at index 0, message at index 1.
        ''' </summary>
        Public Function EndSKUCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The logging variant takes its whole context in one audit object instead of separate
        ''' access-code, module, page and user strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategoryList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The audit model is serialized as a single argument, so every public field or
            ' property it exposes to the XML serializer is sent to the service.
            Dim results() As Object = Me.Invoke("SKUCategoryList_WithLog", New Object() {objSystemAuditModel})
            ' objSystemAuditModel is rebound to the object deserialized from the reply. Any other
            ' reference the caller holds to the original instance does not see the service's
            ' changes.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The audit model is passed ByVal here because the updated copy is only available after
        ''' EndSKUCategoryList_WithLog runs.
        ''' </summary>
        Public Function BeginSKUCategoryList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Function EndSKUCategoryList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the caller's variable is replaced by the deserialized audit
            ' model at index 1, and the table is taken from index 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted listing of SKUs for one category. The total record count
        ''' comes back separately from the rows in the returned table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategorySKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging bounds, filter and sort strings are forwarded unchanged with no
            ' client-side check, so an inverted range or an unknown sort column is left for the
            ' service to handle. intTotalRecCount is also sent because it is ByRef, but its
            ' outgoing value is simply whatever the caller held.
            Dim results() As Object = Me.Invoke("SKUCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout: index 0 is the table, 1 the total count, 2 the message, following the
            ' order of the ByRef parameters in the signature.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal in this form, so the values returned by the
        ''' service reach the caller only through EndSKUCategorySKUsList.
        ''' </summary>
        Public Function BeginSKUCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The two ByRef outputs are filled in the same order as in the blocking call: count at
        ''' index 1, message at index 2.
        ''' </summary>
        Public Function EndSKUCategorySKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paging shape as SKUCategorySKUsList, but under a different SOAP action.
        ''' intSKUCategoryID is an Integer here while the save and delete calls take a Long, so a
        ''' caller holding a Long must narrow it, and a value above 2,147,483,647 throws
        ''' OverflowException on conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategorySKUSubCategoriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUCategorySKUSubCategoriesList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The twelve arguments must stay in signature order. Several are Integers or Strings
            ' next to each other, so a misordered array would send values under the wrong element
            ' names without any compile-time or runtime error.
            Dim results() As Object = Me.Invoke("SKUCategorySKUSubCategoriesList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUCategorySKUSubCategoriesList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategorySKUSubCategoriesList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads back count and message from indexes 1 and 2, with the table at index 0, matching
        ''' the blocking version.
        ''' </summary>
        Public Function EndSKUCategorySKUSubCategoriesList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Grid listing of subcategories. It is narrowed by intStatusFilterID rather than by a
        ''' parent category ID, and is otherwise laid out like the other paged calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The integer status filter is passed through as given; the client applies no range or
            ' default to it.
            Dim results() As Object = Me.Invoke("SKUSubCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUSubCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginSKUSubCategoryGridView; the cast of index 1 to Integer throws if the
        ''' service returns a non-numeric count.
        ''' </summary>
        Public Function EndSKUSubCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the detail of one subcategory, identified by a Long ID, as a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("SKUSubCategoryDetail", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' One ByRef parameter plus a return value puts strMessage at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUSubCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDetail", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same two-element reply as the blocking detail call: table at index 0, message at index
        ''' 1.
        ''' </summary>
        Public Function EndSKUSubCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a subcategory with eight Decimal dimensions, four normal and four collapsed. The
        ''' subcategory ID and parent category ID are both Longs, so their order in the argument
        ''' array matters just as much as the dimension order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUSubCategorySave(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal lngSKUCategoryID As Long, ByVal strSKUSubCategory As String, ByVal decLength As Decimal, ByVal decWidth As Decimal, ByVal decHeight As Decimal, ByVal decWeight As Decimal, ByVal decCollapsedLength As Decimal, ByVal decCollapsedWidth As Decimal, ByVal decCollapsedHeight As Decimal, ByVal decCollapsedWeight As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' All eight Decimals share one type, so swapping, for example, decWidth and decHeight
            ' in this array would send each value under the other's element name with no error
            ' anywhere. The array order must mirror the parameter list exactly.
            Dim results() As Object = Me.Invoke("SKUSubCategorySave", New Object() {strAccessCode, lngSKUSubCategoryID, lngSKUCategoryID, strSKUSubCategory, decLength, decWidth, decHeight, decWeight, decCollapsedLength, decCollapsedWidth, decCollapsedHeight, decCollapsedWeight, strMessage, strModuleName, strPageName, strUsername})
            ' The save has no return value, so the service's message is the first and only reply
            ' element.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sixteen service arguments are followed by callback and asyncState, which BeginInvoke
        ''' keeps for itself and does not send.
        ''' </summary>
        Public Function BeginSKUSubCategorySave(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal lngSKUCategoryID As Long, ByVal strSKUSubCategory As String, ByVal decLength As Decimal, ByVal decWidth As Decimal, ByVal decHeight As Decimal, ByVal decWeight As Decimal, ByVal decCollapsedLength As Decimal, ByVal decCollapsedWidth As Decimal, ByVal decCollapsedHeight As Decimal, ByVal decCollapsedWeight As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategorySave", New Object() {strAccessCode, lngSKUSubCategoryID, lngSKUCategoryID, strSKUSubCategory, decLength, decWidth, decHeight, decWeight, decCollapsedLength, decCollapsedWidth, decCollapsedHeight, decCollapsedWeight, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only strMessage comes back from an asynchronous save, at index 0 of the reply.
        ''' </summary>
        Public Sub EndSKUSubCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes a subcategory by its Long ID. The outcome is reported only through strMessage,
        ''' since the call returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUSubCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The message travels out and back; on a fault Invoke throws before the assignment, so
            ' strMessage is left unchanged.
            Dim results() As Object = Me.Invoke("SKUSubCategoryDelete", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous delete; its argument array repeats the synchronous order exactly.
        ''' </summary>
        Public Function BeginSKUSubCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDelete", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndSKUSubCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged SKU listing for one subcategory, with the same reply layout as the category-level
        ''' listing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategorySKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUSubCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intSKUSubCategoryID is an Integer, while the subcategory save, detail and delete
            ' calls use a Long ID, so callers narrow the value before calling.
            Dim results() As Object = Me.Invoke("SKUSubCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUSubCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUSubCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUSubCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUSubCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Count at index 1 and message at index 2 are copied into the ByRef arguments before the
        ''' table is returned.
        ''' </summary>
        Public Function EndSKUSubCategorySKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply may carry several related
        ''' tables. The date parameters keep their str prefix but are Date values, written as XML
        ''' dateTime text; a Date's Kind (local or unspecified) affects whether a time-zone offset
        ''' is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScheduleDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScheduleDetails(ByVal strAccessCode As String, ByVal FromLocationID As Integer, ByVal ToLocationID As Integer, ByVal intSKUID As Integer, ByVal strStart As Date, ByVal strEnd As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The location and SKU IDs and both dates are forwarded as given, with no check that
            ' the start precedes the end.
            Dim results() As Object = Me.Invoke("GetScheduleDetails", New Object() {strAccessCode, FromLocationID, ToLocationID, intSKUID, strStart, strEnd, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The DataSet is cast directly from index 0, so a reply holding a bare table instead
            ' of a DataSet throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetScheduleDetails(ByVal strAccessCode As String, ByVal FromLocationID As Integer, ByVal ToLocationID As Integer, ByVal intSKUID As Integer, ByVal strStart As Date, ByVal strEnd As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetScheduleDetails", New Object() {strAccessCode, FromLocationID, ToLocationID, intSKUID, strStart, strEnd, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginGetScheduleDetails, with the DataSet at index 0 and the message at index
        ''' 1.
        ''' </summary>
        Public Function EndGetScheduleDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged repair grid that takes a status filter, using the same twelve-argument layout as
        ''' the other grid calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' As with the other grid calls, intTotalRecCount is sent only because it is ByRef; the
            ' service's reply value replaces it.
            Dim results() As Object = Me.Invoke("RepairGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginRepairGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RepairGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginRepairGridView, filling the count and message before the table is
        ''' returned.
        ''' </summary>
        Public Function EndRepairGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the data for one schedule, identified by intITRID, as a DataTable, through a
        ''' blocking call only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrintSchedule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrintSchedule(ByVal strAccessCode As String, ByVal intITRID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments in signature order. The reply holds the table and then strMessage.
            Dim results() As Object = Me.Invoke("PrintSchedule", New Object() {strAccessCode, intITRID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The table is taken from index 0 after strMessage has been copied, so the message is
            ' already set even if this cast then throws.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

' Forwards SKU category, SKU subcategory, schedule, repair-grid and print-schedule requests to a
' remote SOAP web service and unpacks the service's replies for the caller. Each synchronous
' method packs its arguments, in declaration order, into an object array and hands it to Invoke.
' The reply array holds the return value at slot 0, followed by each ByRef argument in order; for
' a Sub, which has no return value, the ByRef arguments start at slot 0. Each Begin method starts
' the same request through BeginInvoke and returns an IAsyncResult, and that result must later be
' passed to the matching End method, which runs EndInvoke and unpacks the same slot layout. The
' methods keep no state of their own and rely only on their arguments and the inherited protocol
' settings such as Url and Timeout. Option Strict Off allows implicit narrowing in this file, but
' every reply value is still converted explicitly with CType.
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
        ''' Starts SKUCategorySave without blocking the caller. strMessage is sent as an input value
        ''' only, because a ByVal parameter cannot carry a reply back; the reply message comes back
        ''' through EndSKUCategorySave, which must receive the IAsyncResult returned here.
        ''' BeginInvoke calls callback when the request completes, and asyncState is then available
        ''' through the result's AsyncState property.
        ''' </summary>
        Public Function BeginSKUCategorySave(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strSKUCategory As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The protocol maps array elements to the web method's parameters by position, so this
            ' order must match the declared parameter order. Swapping two entries would send each
            ' value under the other's name.
            Return Me.BeginInvoke("SKUCategorySave", New Object() {strAccessCode, lngSKUCategoryID, strSKUCategory, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request begun by BeginSKUCategorySave finishes, then copies the
        ''' service's message into strMessage. The save returns no value, so the message is the only
        ''' reply item and sits at slot 0.
        ''' </summary>
        Public Overloads Sub EndSKUCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any fault the service raised. In that case the assignment below
            ' never runs, and the caller's strMessage keeps its previous value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType on a slot holding Nothing yields Nothing, so a missing message reaches the
            ' caller as Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one SKU category synchronously by its Long ID. The attribute fixes the SOAP
        ''' action, uses literal encoding, and wraps the parameters in an element named after the
        ''' method, so the parameter names and order here must agree with the service's description.
        ''' strMessage is sent with the request and then overwritten with the service's reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub SKUCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke blocks until the response arrives. A service fault surfaces here as an
            ' exception, so the line below is skipped and strMessage is left as the caller passed
            ' it.
            Dim results() As Object = Me.Invoke("SKUCategoryDelete", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the first ByRef argument, strMessage, is also the first reply
            ' slot.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of SKUCategoryDelete. The request array matches the synchronous one
        ''' element for element, and the reply message is collected by EndSKUCategoryDelete.
        ''' </summary>
        Public Function BeginSKUCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryDelete", New Object() {strAccessCode, lngSKUCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult from BeginSKUCategoryDelete. A result from a different Begin
        ''' method can carry a reply whose slot 0 is not a String, and the CType below would then
        ''' throw.
        ''' </summary>
        Public Overloads Sub EndSKUCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches the SKU category list as a DataTable. The reply has two slots, the table at 0
        ''' and the message at 1, so the message index here is one higher than in the Sub-style
        ''' calls above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Five values are sent: the access code, the current message and the module, page and
            ' user names.
            Dim results() As Object = Me.Invoke("SKUCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The message must be read before the Return below, which ends the method. For a reply
            ' of {table, "Done"}, strMessage becomes "Done" and the table is returned.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts SKUCategoryList in the background, sending the same five values. The table and
        ''' message arrive only through EndSKUCategoryList.
        ''' </summary>
        Public Function BeginSKUCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two-slot reply as SKUCategoryList: the table from slot 0 and the
        ''' message from slot 1.
        ''' </summary>
        Public Overloads Function EndSKUCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Variant of the category list that sends one SystemAuditModel object in place of the
        ''' separate access code and name strings. The object is serialized into the request, and
        ''' the ByRef variable is reassigned to the object read back from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategoryList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUCategoryList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The request array has a single element, the audit model, so the reply holds the
            ' table at slot 0 and the returned model at slot 1.
            Dim results() As Object = Me.Invoke("SKUCategoryList_WithLog", New Object() {objSystemAuditModel})
            ' After this line the caller's variable refers to the object from the reply, not to
            ' the one it passed in.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends only the audit model. callback and asyncState are handed straight to BeginInvoke.
        ''' </summary>
        Public Function BeginSKUCategoryList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategoryList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request started by BeginSKUCategoryList_WithLog. Like the synchronous
        ''' form, it reassigns the ByRef audit model from slot 1 before returning the table from
        ''' slot 0.
        ''' </summary>
        Public Overloads Function EndSKUCategoryList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Requests one page of the SKUs for a category. The 12 request elements follow declaration
        ''' order, and the reply holds three slots: the table at 0, the total count at 1 and the
        ''' message at 2, matching the order of the ByRef parameters. intStartRec, intEndRec,
        ''' filterDynamic, sortcolumn and sortdir are passed through unchanged, with no checking on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategorySKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage go into the request even though they are outputs,
            ' because ByRef parameters of a SOAP method travel in both directions.
            Dim results() As Object = Me.Invoke("SKUCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' CType unboxes the count. A slot holding Nothing would become 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message sits at slot 2, after the total count, because strMessage is declared
            ' after intTotalRecCount.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same 12-element request as SKUCategorySKUsList. Here the two output values go
        ''' out as ByVal inputs, and their results arrive only through EndSKUCategorySKUsList.
        ''' </summary>
        Public Function BeginSKUCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-slot reply from BeginSKUCategorySKUsList in the same order as the
        ''' synchronous call: table at 0, total at 1, message at 2.
        ''' </summary>
        Public Overloads Function EndSKUCategorySKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Requests one page of subcategories under a category, with the same request and reply
        ''' shape as SKUCategorySKUsList. Only the method name passed to Invoke differs, and that
        ''' string alone decides which service operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUCategorySKUSubCategoriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUCategorySKUSubCategoriesList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The first argument must equal the web method name in the attribute above, or Invoke
            ' cannot match this call to its SOAP metadata.
            Dim results() As Object = Me.Invoke("SKUCategorySKUSubCategoriesList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count comes from slot 1 and the message from slot 2, as in the other paged
            ' lists.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of SKUCategorySKUSubCategoriesList with an identical 12-element request.
        ''' </summary>
        Public Function BeginSKUCategorySKUSubCategoriesList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUCategorySKUSubCategoriesList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the table, total count and message for the request started by
        ''' BeginSKUCategorySKUSubCategoriesList.
        ''' </summary>
        Public Overloads Function EndSKUCategorySKUSubCategoriesList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns one page of SKU subcategory grid rows. The fourth argument is a status filter ID
        ''' rather than a category ID, but the request and the three-slot reply are laid out exactly
        ''' like the other paged lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUSubCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID takes position 3 of the request, where the list methods above put
            ' the category ID.
            Dim results() As Object = Me.Invoke("SKUSubCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts SKUSubCategoryGridView asynchronously. The total count and message are sent as
        ''' inputs only.
        ''' </summary>
        Public Function BeginSKUSubCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginSKUSubCategoryGridView request, reading the total from slot 1 and the
        ''' message from slot 2 before returning the table.
        ''' </summary>
        Public Overloads Function EndSKUSubCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Reads one subcategory by its Long ID and returns it as a DataTable. The reply holds the
        ''' table at slot 0 and the message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUSubCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six request elements, with strMessage at index 2, between the ID and the module
            ' name.
            Dim results() As Object = Me.Invoke("SKUSubCategoryDetail", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of SKUSubCategoryDetail with the same six-element request.
        ''' </summary>
        Public Function BeginSKUSubCategoryDetail(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDetail", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the subcategory table from slot 0 after copying the message from slot 1.
        ''' </summary>
        Public Overloads Function EndSKUSubCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a subcategory with its parent category ID and eight Decimal measurements. The
        ''' request array has 16 elements, so strMessage sits at index 12 going out; because this is
        ''' a Sub, it comes back at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub SKUSubCategorySave(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal lngSKUCategoryID As Long, ByVal strSKUSubCategory As String, ByVal decLength As Decimal, ByVal decWidth As Decimal, ByVal decHeight As Decimal, ByVal decWeight As Decimal, ByVal decCollapsedLength As Decimal, ByVal decCollapsedWidth As Decimal, ByVal decCollapsedHeight As Decimal, ByVal decCollapsedWeight As Decimal, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The Decimal values are serialized as given, and no range or sign check happens on
            ' this side.
            Dim results() As Object = Me.Invoke("SKUSubCategorySave", New Object() {strAccessCode, lngSKUSubCategoryID, lngSKUCategoryID, strSKUSubCategory, decLength, decWidth, decHeight, decWeight, decCollapsedLength, decCollapsedWidth, decCollapsedHeight, decCollapsedWeight, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only reply item, so it is read from slot 0 rather than slot 12.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts SKUSubCategorySave asynchronously with the same 16 values in the same order,
        ''' followed by callback and asyncState.
        ''' </summary>
        Public Function BeginSKUSubCategorySave(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal lngSKUCategoryID As Long, ByVal strSKUSubCategory As String, ByVal decLength As Decimal, ByVal decWidth As Decimal, ByVal decHeight As Decimal, ByVal decWeight As Decimal, ByVal decCollapsedLength As Decimal, ByVal decCollapsedWidth As Decimal, ByVal decCollapsedHeight As Decimal, ByVal decCollapsedWeight As Decimal, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategorySave", New Object() {strAccessCode, lngSKUSubCategoryID, lngSKUCategoryID, strSKUSubCategory, decLength, decWidth, decHeight, decWeight, decCollapsedLength, decCollapsedWidth, decCollapsedHeight, decCollapsedWeight, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginSKUSubCategorySave request and copies the single reply item, the
        ''' message, into strMessage.
        ''' </summary>
        Public Overloads Sub EndSKUSubCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes one SKU subcategory by its Long ID. Like SKUCategoryDelete, this is a Sub, so
        ''' the reply array holds only the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub SKUSubCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The message is sent as the third request element and returned as the first reply
            ' element.
            Dim results() As Object = Me.Invoke("SKUSubCategoryDelete", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of SKUSubCategoryDelete. Its result must go to
        ''' EndSKUSubCategoryDelete.
        ''' </summary>
        Public Function BeginSKUSubCategoryDelete(ByVal strAccessCode As String, ByVal lngSKUSubCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDelete", New Object() {strAccessCode, lngSKUSubCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0 of the reply to BeginSKUSubCategoryDelete.
        ''' </summary>
        Public Overloads Sub EndSKUSubCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Requests one page of the SKUs in a subcategory. The subcategory ID is typed Integer
        ''' here, while detail, save and delete take it as Long, so this call accepts IDs only up to
        ''' Integer.MaxValue, which is 2,147,483,647. The reply layout is table at 0, total at 1,
        ''' message at 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategorySKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SKUSubCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUSubCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request array follows declaration order, with intSKUSubCategoryID at index 3.
            Dim results() As Object = Me.Invoke("SKUSubCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUSubCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Background form of SKUSubCategorySKUsList. The output values are sent as inputs, and
        ''' their results come back through EndSKUSubCategorySKUsList.
        ''' </summary>
        Public Function BeginSKUSubCategorySKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUSubCategoryID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategorySKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUSubCategoryID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-slot reply of BeginSKUSubCategorySKUsList: table, total count,
        ''' message.
        ''' </summary>
        Public Overloads Function EndSKUSubCategorySKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Requests schedule details for one SKU between two location IDs over a span bounded by
        ''' two Date values. It returns a whole DataSet, which can hold several tables, rather than
        ''' a single DataTable. The reply holds the DataSet at slot 0 and the message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScheduleDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetScheduleDetails(ByVal strAccessCode As String, ByVal FromLocationID As Integer, ByVal ToLocationID As Integer, ByVal intSKUID As Integer, ByVal strStart As Date, ByVal strEnd As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strStart and strEnd are typed Date, so they are serialized as date values, not as
            ' text.
            Dim results() As Object = Me.Invoke("GetScheduleDetails", New Object() {strAccessCode, FromLocationID, ToLocationID, intSKUID, strStart, strEnd, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter, the message is the second and last reply item.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Background form of GetScheduleDetails with the same ten-element request.
        ''' </summary>
        Public Function BeginGetScheduleDetails(ByVal strAccessCode As String, ByVal FromLocationID As Integer, ByVal ToLocationID As Integer, ByVal intSKUID As Integer, ByVal strStart As Date, ByVal strEnd As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetScheduleDetails", New Object() {strAccessCode, FromLocationID, ToLocationID, intSKUID, strStart, strEnd, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from slot 0 of the reply to BeginGetScheduleDetails, after copying
        ''' the message from slot 1.
        ''' </summary>
        Public Overloads Function EndGetScheduleDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns one page of repair grid rows, filtered by a status ID. The request and reply
        ''' have the same shape as SKUSubCategoryGridView: 12 elements out, and table, total count
        ''' and message back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RepairGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the method name differs from SKUSubCategoryGridView's request, so the two calls
            ' stay interchangeable in argument order.
            Dim results() As Object = Me.Invoke("RepairGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is unboxed from slot 1; a slot holding Nothing would yield 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts RepairGridView asynchronously. The caller's total and message go out as inputs
        ''' only.
        ''' </summary>
        Public Function BeginRepairGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RepairGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginRepairGridView request, filling the total count and message before
        ''' returning the page of rows.
        ''' </summary>
        Public Overloads Function EndRepairGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches the DataTable for one intITRID value. The reply holds the table at slot 0 and
        ''' the message at slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrintSchedule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function PrintSchedule(ByVal strAccessCode As String, ByVal intITRID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six request elements, with strMessage at index 2, after the ID.
            Dim results() As Object = Me.Invoke("PrintSchedule", New Object() {strAccessCode, intITRID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is set before the table is returned, so the caller's strMessage holds
            ' the service's reply whenever the call does not throw.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

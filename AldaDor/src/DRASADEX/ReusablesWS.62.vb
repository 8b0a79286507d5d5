' Client-side SOAP proxy methods that forward calls for SKU, invoice, shipment, user,
' company-profile, attachment and security-group data to a remote web service, with the HTTP
' transport taken from SoapHttpClientProtocol. Each operation comes as a blocking method plus a
' Begin/End pair: the blocking form calls Invoke, the Begin form passes the same argument array to
' BeginInvoke, and the End form finishes the call with EndInvoke. Each reply is an object array
' whose element 0 is the return value for functions, followed by the ByRef values in declaration
' order. The methods copy those values back into their ByRef parameters. An End method must be
' given the IAsyncResult from its own Begin method.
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
        ''' Starts SKURTIsList without blocking. Unlike the other operations here, it sends no
        ''' access code, module, page or user name, and it carries objSystemAuditModel where the
        ''' others carry strMessage. The base class uses the operation name string to find the SOAP
        ''' method description, so that string must match the name of a method of this class that
        ''' carries the SOAP attribute.
        ''' </summary>
        Public Function BeginSKURTIsList(ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is matched to the method description's parameters by position, not by
            ' name. If two elements of the same type were swapped, their values would go out under
            ' each other's element names with no error.
            Return Me.BeginInvoke("SKURTIsList", New Object() {intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes SKURTIsList. EndInvoke waits until the reply has arrived and rethrows any
        ''' failure of the call, so exceptions from the remote call surface here rather than in
        ''' BeginSKURTIsList.
        ''' </summary>
        Public Function EndSKURTIsList(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 1 is the audit model sent back by the server. Assigning it replaces the
            ' caller's reference rather than changing the object that was passed to
            ' BeginSKURTIsList.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' CType only casts the element, so a reply of Nothing yields Nothing here, not an
            ' empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped binding: request and response are wrapped in elements named
        ''' after the operation in the given namespace, and the first argument is sent as the
        ''' SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsLeasesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsLeasesList(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strMessage travels both ways: its current value goes into the request and the reply
            ' overwrites it. If Invoke throws, for example a SoapException from a server fault,
            ' the assignments below never run and the caller's strMessage keeps its old value.
            Dim results() As Object = Me.Invoke("SKUsLeasesList", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUsername})
            ' With one ByRef parameter, the reply is {table, message}, so the message sits at
            ' index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because the request only needs its current value. The updated
        ''' message comes back only through EndSKUsLeasesList.
        ''' </summary>
        Public Function BeginSKUsLeasesList(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsLeasesList", New Object() {strAccessCode, intSKUID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The indexes below assume the SKUsLeasesList reply layout, so pass only the IAsyncResult
        ''' returned by BeginSKUsLeasesList.
        ''' </summary>
        Public Function EndSKUsLeasesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsOrdersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Paging, filter and sort values pass through unchanged and are interpreted only by
            ' the service. intTotalRecCount is ByRef, so its current value is sent as well.
            Dim results() As Object = Me.Invoke("SKUsOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' The reply is {table, totalCount, message} because ByRef values follow the return
            ' value in declaration order, and intTotalRecCount is declared before strMessage. For
            ' example, a reply of {table, 140, "done"} sets intTotalRecCount to 140 and strMessage
            ' to "done". If this element were Nothing, CType to Integer would give 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Uses the same argument order as SKUsOrdersList. Here intTotalRecCount and strMessage are
        ''' plain inputs, and their results come back only through EndSKUsOrdersList.
        ''' </summary>
        Public Function BeginSKUsOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same {table, totalCount, message} layout as the blocking form. Reordering the
        ''' ByRef parameters in either method would mean moving these indexes in both.
        ''' </summary>
        Public Function EndSKUsOrdersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Wired the same way as SKUsOrdersList, but under the SKUsShipmentsList operation
            ' name, which selects both the SOAPAction and the wrapper element.
            Dim results() As Object = Me.Invoke("SKUsShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' The count is copied as received; the proxy does not compare it with the number of
            ' rows in the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns at once with the IAsyncResult. If a callback is given, the base class runs it
        ''' once the reply has arrived, and EndSKUsShipmentsList must still be called to read the
        ''' results.
        ''' </summary>
        Public Function BeginSKUsShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndSKUsShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' If the call is still in progress, EndInvoke waits for it. When called from the
            ' callback, the reply is already complete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsDemandList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsDemandList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' BeginSKUsDemandList uses this same operation name to find this method's SOAP
            ' description, so renaming this method without changing both strings would break the
            ' asynchronous path.
            Dim results() As Object = Me.Invoke("SKUsDemandList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends intTotalRecCount and strMessage by value. Their returned values are read only in
        ''' EndSKUsDemandList.
        ''' </summary>
        Public Function BeginSKUsDemandList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUsDemandList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same {table, totalCount, message} layout as SKUsDemandList.
        ''' </summary>
        Public Function EndSKUsDemandList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceLeasesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceLeasesList(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Keyed by intInvoiceID and not paged, so besides the table only the message comes
            ' back.
            Dim results() As Object = Me.Invoke("InvoiceLeasesList", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six-element argument array as InvoiceLeasesList, with strMessage sent by value.
        ''' </summary>
        Public Function BeginInvoiceLeasesList(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceLeasesList", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the {table, message} layout of InvoiceLeasesList.
        ''' </summary>
        Public Function EndInvoiceLeasesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intInvoiceID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Paged like the SKU list calls, with intInvoiceID in the fourth position where those
            ' calls put intSKUID.
            Dim results() As Object = Me.Invoke("InvoiceShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intInvoiceID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument array must keep the same order as in InvoiceShipmentsList, because both
        ''' calls are matched against one method description.
        ''' </summary>
        Public Function BeginInvoiceShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intInvoiceID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InvoiceShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intInvoiceID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the count and message back before returning the table, in the same layout as the
        ''' blocking form.
        ''' </summary>
        Public Function EndInvoiceShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveUserDefaultLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveUserDefaultLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Takes no page name, unlike most operations here, so the array has six elements.
            Dim results() As Object = Me.Invoke("SaveUserDefaultLocation", New Object() {strAccessCode, intLocationID, intUserID, strMessage, strModuleName, strUsername})
            ' As a Sub this operation has no return value, so the reply array starts directly with
            ' the ByRef values and strMessage sits at index 0 rather than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns an IAsyncResult even though the blocking form is a Sub; the message is the only
        ''' result the End method yields.
        ''' </summary>
        Public Function BeginSaveUserDefaultLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveUserDefaultLocation", New Object() {strAccessCode, intLocationID, intUserID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Has no return value to read, so only the message at index 0 is copied out.
        ''' </summary>
        Public Sub EndSaveUserDefaultLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateShipmentShipDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateShipmentShipDate(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strShipmentDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The ship date is sent as a string in whatever form the caller built. The proxy does
            ' no parsing or validation of the date.
            Dim results() As Object = Me.Invoke("UpdateShipmentShipDate", New Object() {strAccessCode, intShipmentID, strShipmentDate, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 for the same reason as in SaveUserDefaultLocation: a Sub reply holds only
            ' ByRef values.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same seven-element array as UpdateShipmentShipDate, with strMessage sent by value.
        ''' </summary>
        Public Function BeginUpdateShipmentShipDate(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strShipmentDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateShipmentShipDate", New Object() {strAccessCode, intShipmentID, strShipmentDate, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 0, matching the reply of UpdateShipmentShipDate.
        ''' </summary>
        Public Sub EndUpdateShipmentShipDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCompanyProfileData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyProfileData(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataSet
            ' Takes no record ID or page name. It returns a DataSet rather than a DataTable, so
            ' the reply can hold more than one table.
            Dim results() As Object = Me.Invoke("GetCompanyProfileData", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            ' If the deserialized element were not a DataSet, this cast would throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends four elements, with strMessage by value.
        ''' </summary>
        Public Function BeginGetCompanyProfileData(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCompanyProfileData", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same {dataset, message} layout as GetCompanyProfileData.
        ''' </summary>
        Public Function EndGetCompanyProfileData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHistoricalAttachmentById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHistoricalAttachmentById(ByVal strAccessCode As String, ByVal ID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Looks up one record by the ID argument, passed as the second element. The reply is
            ' {table, message}.
            Dim results() As Object = Me.Invoke("GetHistoricalAttachmentById", New Object() {strAccessCode, ID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five-element array as GetHistoricalAttachmentById; the order must match that
        ''' method's parameters.
        ''' </summary>
        Public Function BeginGetHistoricalAttachmentById(ByVal strAccessCode As String, ByVal ID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetHistoricalAttachmentById", New Object() {strAccessCode, ID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message at index 1 and the table at index 0.
        ''' </summary>
        Public Function EndGetHistoricalAttachmentById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangePassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangePassword(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strOldPassword As String, ByVal strNewPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The old and new passwords both go into the request as string parameters, and any
            ' check of them happens at the service. As a Sub, the only value this call hands back
            ' is strMessage, apart from exceptions raised by Invoke.
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {strAccessCode, intUserID, strOldPassword, strNewPassword, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 because a Sub reply holds only the ByRef values.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same eight elements as ChangePassword, with strMessage by value.
        ''' </summary>
        Public Function BeginChangePassword(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strOldPassword As String, ByVal strNewPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ChangePassword", New Object() {strAccessCode, intUserID, strOldPassword, strNewPassword, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies out only the message, as ChangePassword does.
        ''' </summary>
        Public Sub EndChangePassword(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paged like the list calls, but the fourth element is intStatusFilterID rather than
            ' an entity ID.
            Dim results() As Object = Me.Invoke("SecurityGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same {table, totalCount, message} layout as the other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends intTotalRecCount and strMessage by value. Their returned values come back through
        ''' EndSecurityGroupGridView.
        ''' </summary>
        Public Function BeginSecurityGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SecurityGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count at index 1 and the message at index 2, as the blocking form does.
        ''' </summary>
        Public Function EndSecurityGroupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupsDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupsDetail(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Not paged: a single intSecurityGroupID selects the data, and only the message comes
            ' back besides the table.
            Dim results() As Object = Me.Invoke("SecurityGroupsDetail", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six-element array as SecurityGroupsDetail.
        ''' </summary>
        Public Function BeginSecurityGroupsDetail(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SecurityGroupsDetail", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the {table, message} layout of SecurityGroupsDetail.
        ''' </summary>
        Public Function EndSecurityGroupsDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Wraps a set of remote SOAP operations behind typed .NET methods on a partial client class that
' inherits SoapHttpClientProtocol, so each call becomes an HTTP request whose body is built from
' the method's attribute and its arguments. Most operations come in three forms. A blocking method
' calls Invoke, a Begin method starts the same call with BeginInvoke, and an End method takes that
' IAsyncResult, calls EndInvoke and unpacks the reply. Every form sends its arguments as an
' untyped object array in declared order. It reads the reply from an object array where a
' function's return value sits at index 0 and the ByRef values follow in declaration order. To
' receive any results, the IAsyncResult returned by a Begin method has to be passed to its
' matching End method.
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
        
        '''<remarks/>
        Public Function BeginSKUsOrdersList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the SKUsOrdersList call without blocking. intTotalRecCount and strMessage are
            ' ByVal here because their returned values reach the caller only through
            ' EndSKUsOrdersList, but their current values are still sent as inputs. The callback
            ' runs when the reply arrives, and asyncState comes back on the returned IAsyncResult.
            Return Me.BeginInvoke("SKUsOrdersList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsOrdersList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call started by BeginSKUsOrdersList if it has not finished,
            ' and rethrows any error that call raised, so the unpacking below only runs on a reply
            ' that did not fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the first ByRef value because index 0 is reserved for the returned
            ' table; for a reply unpacked as {table, 250, text}, intTotalRecCount becomes 250.
            intTotalRecCount = CType(results(1),Integer)
            ' Under Option Strict Off, CType converts whatever object the reply carried; a missing
            ' value becomes Nothing for this String but 0 for the Integer above.
            strMessage = CType(results(2),String)
            ' The cast throws InvalidCastException if the first reply element is not a DataTable,
            ' and yields Nothing if the reply carried no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The string must match this method's name so the base class can find its
            ' SoapDocumentMethod attribute. The array order must match the parameter order because
            ' values are bound by position. intTotalRecCount and strMessage go out holding
            ' whatever the caller passed and are overwritten from the reply.
            Dim results() As Object = Me.Invoke("SKUsShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' The reply is positional: index 0 is the table, index 1 the total count and index 2
            ' the message, in the order of the ByRef parameters in the signature.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is copied back whenever the call returns normally, whether or not the
            ' table has rows.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUsShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument layout as SKUsShipmentsList; because the array is untyped,
            ' swapping two entries would send values under the wrong SOAP elements without any
            ' compile error.
            Return Me.BeginInvoke("SKUsShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the IAsyncResult returned by BeginSKUsShipmentsList, and reads the
            ' reply in the same positional layout as the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes from index 2, after the count at index 1.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUsDemandList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUsDemandList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Follows the paging shape of the other SKU lists: start and end record, the SKU
            ' identifier, a free-text filter, and a sort column and direction. These are sent as
            ' plain strings and integers and are interpreted only by the service.
            Dim results() As Object = Me.Invoke("SKUsDemandList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1 is the total count and index 2 the message, the same mapping as the other
            ' paged lists.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUsDemandList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twelve service arguments come before callback and asyncState, which are used
            ' locally and are not part of the request array.
            Return Me.BeginInvoke("SKUsDemandList", New Object() {strAccessCode, intStartRec, intEndRec, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUsDemandList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Passing an IAsyncResult from a different operation would make the casts below read
            ' another operation's reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is unpacked before the message, following the ByRef declaration order.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceLeasesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceLeasesList(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' This list is not paged. Only the invoice identifier and the context strings are
            ' sent, and strMessage is the sole ByRef value, so the reply holds just the table and
            ' the message.
            Dim results() As Object = Me.Invoke("InvoiceLeasesList", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUsername})
            ' With a single ByRef parameter, the message sits at index 1, not at index 2 as in the
            ' paged lists.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginInvoiceLeasesList(ByVal strAccessCode As String, ByVal intInvoiceID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal here, so the value sent is an input only; the reply's message is
            ' available only from EndInvoiceLeasesList.
            Return Me.BeginInvoke("InvoiceLeasesList", New Object() {strAccessCode, intInvoiceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInvoiceLeasesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 again, matching the blocking form's {table, message} layout.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceShipmentsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intInvoiceID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Paged like the SKU lists but keyed by invoice: intInvoiceID takes the fourth
            ' position, where the SKU lists send intSKUID.
            Dim results() As Object = Me.Invoke("InvoiceShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intInvoiceID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Same count-then-message order at indices 1 and 2 as the other paged lists.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginInvoiceShipmentsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intInvoiceID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the count and message passed ByVal; both are updated only when
            ' EndInvoiceShipmentsList unpacks the reply.
            Return Me.BeginInvoke("InvoiceShipmentsList", New Object() {strAccessCode, intStartRec, intEndRec, intInvoiceID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInvoiceShipmentsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the invoice shipment call completes and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveUserDefaultLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveUserDefaultLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' A Sub has no return value, so the reply array starts directly with the ByRef values,
            ' and strMessage is the only one.
            Dim results() As Object = Me.Invoke("SaveUserDefaultLocation", New Object() {strAccessCode, intLocationID, intUserID, strMessage, strModuleName, strUsername})
            ' Index 0 here, unlike the functions above, where index 0 is the returned table.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSaveUserDefaultLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six arguments as the blocking form; the message comes back only
            ' through EndSaveUserDefaultLocation.
            Return Me.BeginInvoke("SaveUserDefaultLocation", New Object() {strAccessCode, intLocationID, intUserID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSaveUserDefaultLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, because this Sub has only the one ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateShipmentShipDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateShipmentShipDate(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strShipmentDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The ship date travels as a string, so its format is whatever the caller builds; no
            ' conversion or validation happens on this side.
            Dim results() As Object = Me.Invoke("UpdateShipmentShipDate", New Object() {strAccessCode, intShipmentID, strShipmentDate, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is at index 0 because this is a Sub with a single ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUpdateShipmentShipDate(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strShipmentDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the date string and message are sent exactly as given.
            Return Me.BeginInvoke("UpdateShipmentShipDate", New Object() {strAccessCode, intShipmentID, strShipmentDate, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpdateShipmentShipDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is the only output, read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCompanyProfileData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyProfileData(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataSet
            ' Returns a DataSet rather than a DataTable, so the reply can carry several tables.
            ' The request carries no record key, only the access code and the context strings.
            Dim results() As Object = Me.Invoke("GetCompanyProfileData", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            ' The message is at index 1 because the DataSet occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCompanyProfileData(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; only the access code, message and context strings are sent.
            Return Me.BeginInvoke("GetCompanyProfileData", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCompanyProfileData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message, after the DataSet at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHistoricalAttachmentById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHistoricalAttachmentById(ByVal strAccessCode As String, ByVal ID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With wrapped document style, element names come from parameter names. So ID is sent
            ' under that exact name, and renaming a parameter changes the request the service
            ' receives.
            Dim results() As Object = Me.Invoke("GetHistoricalAttachmentById", New Object() {strAccessCode, ID, strMessage, strModuleName, strUserName})
            ' Layout is {table, message}, as in the other single-record lookups.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetHistoricalAttachmentById(ByVal strAccessCode As String, ByVal ID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The parameter names here, including ID and strUserName, must stay as they are for
            ' the same reason as in the blocking form.
            Return Me.BeginInvoke("GetHistoricalAttachmentById", New Object() {strAccessCode, ID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetHistoricalAttachmentById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 1 after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangePassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangePassword(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strOldPassword As String, ByVal strNewPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Both password strings are placed in the request body, old then new; swapping them in
            ' the array would not be caught by the compiler.
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {strAccessCode, intUserID, strOldPassword, strNewPassword, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only value returned, at index 0 because this is a Sub.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginChangePassword(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strOldPassword As String, ByVal strNewPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is passed ByVal; the service's reply text is read only in
            ' EndChangePassword.
            Return Me.BeginInvoke("ChangePassword", New Object() {strAccessCode, intUserID, strOldPassword, strNewPassword, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndChangePassword(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 carries the message, as in the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The fourth argument is a status filter identifier instead of an entity key. The
            ' parameter is named strUserName, not strUsername, and XML element names are
            ' case-sensitive, so this name is what the request carries.
            Dim results() As Object = Me.Invoke("SecurityGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count at index 1 is separate from the rows in the table at index 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count at index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same twelve-argument layout as the blocking form; the count and message sent are
            ' inputs only.
            Return Me.BeginInvoke("SecurityGroupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is assigned before the message, matching the reply order.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupsDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupsDetail(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends one security group identifier and returns its table, with strMessage as the
            ' only ByRef value.
            Dim results() As Object = Me.Invoke("SecurityGroupsDetail", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at index 1 because the table is at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSecurityGroupsDetail(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the identifier and message are sent as given.
            Return Me.BeginInvoke("SecurityGroupsDetail", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSecurityGroupsDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same {table, message} layout as the blocking form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SecurityGroupSave(ByVal strAccessCode As String, ByRef intSecurityGroupID As Integer, ByVal strSecurityGroupName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' intSecurityGroupID is both sent and received: the caller's current value goes out
            ' and is replaced by the value in the reply.
            Dim results() As Object = Me.Invoke("SecurityGroupSave", New Object() {strAccessCode, intSecurityGroupID, strSecurityGroupName, strMessage, strModuleName, strPageName, strUsername})
            ' Being a Sub, the first ByRef parameter is at index 0. If the caller passed 0 and the
            ' reply holds 12, the caller's variable holds 12 after the call.
            intSecurityGroupID = CType(results(0),Integer)
            ' The message follows at index 1, in declaration order after the identifier.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSecurityGroupSave(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strSecurityGroupName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The identifier is ByVal in this form, so the caller's variable is not updated until
            ' EndSecurityGroupSave assigns it.
            Return Me.BeginInvoke("SecurityGroupSave", New Object() {strAccessCode, intSecurityGroupID, strSecurityGroupName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSecurityGroupSave(ByVal asyncResult As System.IAsyncResult, ByRef intSecurityGroupID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the identifier from the reply, overwriting whatever the caller passed in.
            intSecurityGroupID = CType(results(0),Integer)
            ' Index 1 is the message.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SecurityGroupDelete(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends only the identifier of the group and the context strings; strMessage is the
            ' sole ByRef value.
            Dim results() As Object = Me.Invoke("SecurityGroupDelete", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 0 is the message, since this Sub returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSecurityGroupDelete(ByVal strAccessCode As String, ByVal intSecurityGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the reply message reaches the caller only through
            ' EndSecurityGroupDelete.
            Return Me.BeginInvoke("SecurityGroupDelete", New Object() {strAccessCode, intSecurityGroupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSecurityGroupDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from index 0, the same layout as the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SecurityGroupModules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupModules(ByVal strAccessCode As String, ByVal lngSecurityGroupID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The group identifier is a Long here, so it is boxed as a 64-bit value, whereas the
            ' other security group methods send an Integer. The reply still places the table at
            ' index 0 and the message at index 1.
            Dim results() As Object = Me.Invoke("SecurityGroupModules", New Object() {strAccessCode, lngSecurityGroupID, strMessage, strModuleName, strPageName, strUserName})
            ' Copies the message back before the table is returned, the same order used by every
            ' function in this class.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client proxy that calls a SOAP web service over HTTP through the inherited
' SoapHttpClientProtocol, which also supplies the endpoint Url and connection settings. Each
' remote operation comes in three forms: a blocking call, a Begin method that starts the request
' and returns an IAsyncResult, and an End method that finishes it. The blocking form and the End
' form unpack the same object array. Element 0 holds the operation's return value when there is
' one, and the ByRef outputs follow in declaration order; these are copied back into the caller's
' variables. Begin methods take the in/out values ByVal, so outputs reach the caller only through
' End, which must receive the IAsyncResult from the matching Begin.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyByCompanyID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyByCompanyID(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method by the name string and reads its SoapDocumentMethod
            ' attribute to build a wrapped, literal request. It writes the array items as child
            ' elements in this order, and the order must match the parameter list above.
            ' Reordering only one of them would send values under the wrong element names.
            ' strMessage is sent as well because it is ByRef and travels both ways.
            Dim results() As Object = Me.Invoke("CompanyByCompanyID", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            ' The reply array holds the return value first and then each ByRef output. The only
            ' output here is strMessage, at index 1. Assigning it to the ByRef parameter is how
            ' the caller sees the service's message.
            strMessage = CType(results(1),String)
            ' CType yields Nothing if the response carried no table, and raises
            ' InvalidCastException if the object is some other type.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCompanyByCompanyID(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the same request without waiting. The callback runs when the reply
            ' arrives, and asyncState comes back through the IAsyncResult. strMessage is ByVal
            ' here, so it only supplies the outgoing value.
            Return Me.BeginInvoke("CompanyByCompanyID", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCompanyByCompanyID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call started by BeginCompanyByCompanyID and throws any SOAP
            ' fault or transport error raised during it. Pass only an IAsyncResult from that Begin
            ' method, because the index layout below assumes this operation's reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the blocking form: index 0 is the table and index 1 is the
            ' message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRepairTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRepairTypes(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No record key is sent, only the access code, the message and the caller's module,
            ' page and user names. The array follows this declaration, with strMessage second.
            Dim results() As Object = Me.Invoke("GetRepairTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message because index 0 is taken by the table this function returns.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRepairTypes(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The element order must stay identical to GetRepairTypes, since both build the same
            ' request.
            Return Me.BeginInvoke("GetRepairTypes", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRepairTypes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes a BeginGetRepairTypes call and throws any fault raised by the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The output positions are the same as in the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimeSpent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeSpent(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Here strUserName comes before strPageName, the reverse of GetRepairTypes. Keep this
            ' array aligned with this declaration, not with its neighbours.
            Dim results() As Object = Me.Invoke("GetTimeSpent", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName})
            ' strMessage is the single ByRef output, so it sits at index 1 after the returned
            ' table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTimeSpent(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same user-before-page order as GetTimeSpent.
            Return Me.BeginInvoke("GetTimeSpent", New Object() {strAccessCode, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTimeSpent(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Accepts only the IAsyncResult returned by BeginGetTimeSpent.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangeRTI(ByVal strAccessCode As String, ByVal strOldBarcode As String, ByVal strNewBarcode As String, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Both barcodes go out as separate elements alongside the Long location and device
            ' values. XmlSerializer writes those Long values as 64-bit long elements.
            Dim results() As Object = Me.Invoke("ChangeRTI", New Object() {strAccessCode, strOldBarcode, strNewBarcode, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName})
            ' A Sub has no return value, so the reply array has no slot for one, and the first
            ' ByRef output, strMessage, sits at index 0. Copying the index-1 pattern from the
            ' functions would throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginChangeRTI(ByVal strAccessCode As String, ByVal strOldBarcode As String, ByVal strNewBarcode As String, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request carries nine values, in the same order as the blocking ChangeRTI.
            Return Me.BeginInvoke("ChangeRTI", New Object() {strAccessCode, strOldBarcode, strNewBarcode, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndChangeRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the matching BeginChangeRTI call and throws any fault it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 again, because there is no return value ahead of the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangeSKU(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' intNewSKu is declared Integer, so it is serialized as a 32-bit int element.
            ' lngLocationID and lngDeviceID are Long.
            Dim results() As Object = Me.Invoke("ChangeSKU", New Object() {strAccessCode, strBarcode, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName})
            ' As with ChangeRTI, a Sub puts its only output at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginChangeSKU(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same nine values in the same order as ChangeSKU.
            Return Me.BeginInvoke("ChangeSKU", New Object() {strAccessCode, strBarcode, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndChangeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from index 0, matching the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeSKUWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangeSKUWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Eleven values are sent. lngSKUID and lngQuantity are placed between the barcode and
            ' intNewSKu, and strMessage is ninth.
            Dim results() As Object = Me.Invoke("ChangeSKUWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName})
            ' strMessage is ninth in the request but first in the reply, because the reply lists
            ' only outputs.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginChangeSKUWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match ChangeSKUWithNS exactly, including both Long
            ' quantities.
            Return Me.BeginInvoke("ChangeSKUWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndChangeSKUWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, for the same reason as the blocking call.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strMessage is fourth among the six request values. The request lists every
            ' parameter, while the reply lists only outputs.
            Dim results() As Object = Me.Invoke("UserDelete", New Object() {strAccessCode, lngUserID, strUsername, strMessage, strModuleName, strPageName})
            ' Worked through: the request array is {access code, 42, name, message, module, page}.
            ' The reply is {message}, so strMessage comes from results(0), not from position 3.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six values, ordered as in UserDelete.
            Return Me.BeginInvoke("UserDelete", New Object() {strAccessCode, lngUserID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message, since this operation returns nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserDetail(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngUserID goes second, ahead of strMessage. strUserName is last, after the page
            ' name.
            Dim results() As Object = Me.Invoke("UserDetail", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message because the table occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserDetail(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same order as UserDetail, including strUserName at the end.
            Return Me.BeginInvoke("UserDetail", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Output positions match the blocking UserDetail.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserProfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserProfile(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Same six-value request shape as UserDetail, but this operation returns a whole
            ' DataSet rather than a single table.
            Dim results() As Object = Me.Invoke("GetUserProfile", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' results(0) holds a DataSet here. Casting it to DataTable, as the neighbouring
            ' methods do, would throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUserProfile(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request as GetUserProfile.
            Return Me.BeginInvoke("GetUserProfile", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUserProfile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Cast to DataSet, matching the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProfileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserProfileSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DefaultViewID As Integer, ByVal RecordSizeID As Integer, ByVal ResourceFileID As Integer, ByVal TimeZoneID As Integer, ByVal DateTimeFormatID As Integer, ByVal MeasurementSystemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Twelve values are sent. lngUserID and the six ID arguments are declared Integer
            ' here, unlike the Long user IDs elsewhere, so they are written as int elements.
            ' strMessage is ninth.
            Dim results() As Object = Me.Invoke("UserProfileSave", New Object() {strAccessCode, lngUserID, DefaultViewID, RecordSizeID, ResourceFileID, TimeZoneID, DateTimeFormatID, MeasurementSystemID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {Boolean result, message}, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' With Option Strict Off, CType uses Visual Basic conversion rules. A Nothing in the
            ' array therefore becomes False instead of raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUserProfileSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DefaultViewID As Integer, ByVal RecordSizeID As Integer, ByVal ResourceFileID As Integer, ByVal TimeZoneID As Integer, ByVal DateTimeFormatID As Integer, ByVal MeasurementSystemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match UserProfileSave value for value, because the six IDs
            ' are indistinguishable by type.
            Return Me.BeginInvoke("UserProfileSave", New Object() {strAccessCode, lngUserID, DefaultViewID, RecordSizeID, ResourceFileID, TimeZoneID, DateTimeFormatID, MeasurementSystemID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserProfileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message, after the Boolean at index 0.
            strMessage = CType(results(1),String)
            ' The same Boolean conversion applies as in the blocking call, so a missing result
            ' reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserDashboardWidgetSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserDashboardWidgetSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DashboardWidgetID As Integer, ByVal isfirsttime As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' isfirsttime is written as an xs:boolean element, and strMessage is the fifth value.
            Dim results() As Object = Me.Invoke("UserDashboardWidgetSave", New Object() {strAccessCode, lngUserID, DashboardWidgetID, isfirsttime, strMessage, strModuleName, strPageName, strUserName})
            ' The single ByRef output follows the Boolean return value.
            strMessage = CType(results(1),String)
            ' Converted with Visual Basic rules, so Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUserDashboardWidgetSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DashboardWidgetID As Integer, ByVal isfirsttime As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight values in the same order as UserDashboardWidgetSave.
            Return Me.BeginInvoke("UserDashboardWidgetSave", New Object() {strAccessCode, lngUserID, DashboardWidgetID, isfirsttime, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserDashboardWidgetSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same output positions as the blocking form.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserPermissionsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The paging bounds and the filter and sort strings pass through unchanged, so the
            ' service applies them. intTotalRecCount is sent too, because as a ByRef parameter it
            ' travels both ways.
            Dim results() As Object = Me.Invoke("UserPermissionsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' There are two ByRef outputs, returned in declaration order after the table. For
            ' example, a reply {table, 250, "OK"} sets intTotalRecCount to 250 from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' In the example above, strMessage becomes "OK" from index 2. Swapping the two indexes
            ' would try to convert the message text to Integer.
            strMessage = CType(results(2),String)
            ' The table holds whatever slice the service returned for the requested bounds.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserPermissionsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount is ByVal here, so the count only reaches the caller through
            ' EndUserPermissionsList.
            Return Me.BeginInvoke("UserPermissionsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserPermissionsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This End method takes two ByRef outputs, unlike the others, to mirror the blocking
            ' form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count comes from index 1, as in the synchronous call.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes from index 2, after the count.
            strMessage = CType(results(2),String)
            ' Index 0 is the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeZoneList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeZoneList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The request needs no key, only the access code, the message and the caller's module,
            ' page and user names.
            Dim results() As Object = Me.Invoke("TimeZoneList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTimeZoneList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values as TimeZoneList.
            Return Me.BeginInvoke("TimeZoneList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTimeZoneList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the message from the same position as the blocking call.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DateTimeFormatList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DateTimeFormatList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request shape and order as TimeZoneList.
            Dim results() As Object = Me.Invoke("DateTimeFormatList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the table, at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDateTimeFormatList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same order as DateTimeFormatList.
            Return Me.BeginInvoke("DateTimeFormatList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDateTimeFormatList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1, as in the blocking form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAllowedModuleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAllowedModuleList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strUserID As Integer) As System.Data.DataTable
            ' strUserID is declared Integer and sent last, after the user name, as an int element
            ' under that name.
            Dim results() As Object = Me.Invoke("UserAllowedModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, strUserID})
            ' The message is at index 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserAllowedModuleList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strUserID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strUserID stays last, matching UserAllowedModuleList.
            Return Me.BeginInvoke("UserAllowedModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, strUserID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserAllowedModuleList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Accepts only the IAsyncResult from BeginUserAllowedModuleList and throws any fault
            ' from that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same output position as the blocking UserAllowedModuleList.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

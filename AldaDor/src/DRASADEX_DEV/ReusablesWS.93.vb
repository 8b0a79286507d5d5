' Wraps a set of remote SOAP operations as typed client calls: SKU changes, user deletion and
' detail, profile and dashboard saves, permission and location lists, saves and deletes, and time
' zone and date format lists. Each operation has a blocking method that carries the SOAP document
' attribute, and all but the last also have a Begin/End pair that runs the same operation
' asynchronously by naming it in a string. Every call packs its arguments into an object array in
' declaration order, and the base protocol class sends them as a wrapped literal body. The reply
' comes back as an array whose first slot holds the return value, if there is one, followed by
' each ByRef value in signature order. The message string travels both ways on every operation,
' and Option Strict Off allows late binding, though every conversion here uses an explicit CType.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangeSKU(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Invoke finds the operation by this string, so the string must match the method's own
            ' name exactly. The array must list every parameter, ByRef ones included, in signature
            ' order, because the serializer pairs values with parameters by position. So the
            ' current strMessage value is sent to the server as well as read back.
            Dim results() As Object = Me.Invoke("ChangeSKU", New Object() {strAccessCode, strBarcode, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName})
            ' A Sub has no return value, so the reply array starts with the ByRef values, and
            ' strMessage is the only one, at index 0. If the reply leaves it empty, CType of
            ' Nothing to String gives Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginChangeSKU(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This method carries no SOAP attribute; BeginInvoke takes the wire settings from the
            ' blocking ChangeSKU method through the name. strMessage is ByVal here because its
            ' reply value only arrives in EndChangeSKU. The call returns at once, and callback
            ' runs when the reply is ready.
            Return Me.BeginInvoke("ChangeSKU", New Object() {strAccessCode, strBarcode, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndChangeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the reply for asyncResult arrives and rethrows any fault
            ' raised during the call. asyncResult must come from BeginChangeSKU, because the index
            ' layout read below belongs to that operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: there is no return value, so index 0 is the
            ' message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeSKUWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ChangeSKUWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Sends the barcode, SKU identifier and quantity as well as the new SKU, eleven values
            ' in signature order. Integer and Long parameters map to different XML number types,
            ' so changing the type of one changes the message the server must accept.
            Dim results() As Object = Me.Invoke("ChangeSKUWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName})
            ' As in ChangeSKU, only the message comes back, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginChangeSKUWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must keep the same order as the blocking ChangeSKUWithNS, since
            ' both are checked against the same operation metadata.
            Return Me.BeginInvoke("ChangeSKUWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, intNewSKu, lngLocationID, strUsername, lngDeviceID, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndChangeSKUWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for and unpacks the reply started by BeginChangeSKUWithNS.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Sends the user identifier and the acting strUsername. The Sub returns nothing, so
            ' any outcome is reported only through strMessage.
            Dim results() As Object = Me.Invoke("UserDelete", New Object() {strAccessCode, lngUserID, strUsername, strMessage, strModuleName, strPageName})
            ' The message is the only ByRef value, so it sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns the IAsyncResult that must be passed to EndUserDelete.
            Return Me.BeginInvoke("UserDelete", New Object() {strAccessCode, lngUserID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the delete reply arrives; a fault raised by the server surfaces here,
            ' not in BeginUserDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index as the blocking UserDelete.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserDetail(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A Function's return value comes first in the reply, which moves every ByRef value
            ' one slot along: the table is at 0 and the message at 1.
            Dim results() As Object = Me.Invoke("UserDetail", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' Example: a reply of {table, text} sets strMessage to text.
            strMessage = CType(results(1),String)
            ' CType only casts. If the result element is empty the table comes back as Nothing, so
            ' callers should test for it before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserDetail(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage goes out with the request; its reply value is read in EndUserDetail.
            Return Me.BeginInvoke("UserDetail", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the UserDetail reply arrives; asyncResult must come from
            ' BeginUserDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 because the table occupies index 0.
            strMessage = CType(results(1),String)
            ' Returns Nothing if the reply carried no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserProfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserProfile(ByVal strAccessCode As String, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Same shape as UserDetail, but the result is a whole DataSet, which can hold several
            ' tables in one reply.
            Dim results() As Object = Me.Invoke("GetUserProfile", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName})
            ' The return value is at 0, so the message is at 1.
            strMessage = CType(results(1),String)
            ' Casts the deserialized DataSet; an empty result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUserProfile(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of GetUserProfile, with the same six values in the same order.
            Return Me.BeginInvoke("GetUserProfile", New Object() {strAccessCode, lngUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUserProfile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Waits for the profile reply started by BeginGetUserProfile.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, after the DataSet.
            strMessage = CType(results(1),String)
            ' Same cast as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProfileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserProfileSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DefaultViewID As Integer, ByVal RecordSizeID As Integer, ByVal ResourceFileID As Integer, ByVal TimeZoneID As Integer, ByVal DateTimeFormatID As Integer, ByVal MeasurementSystemID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Sends twelve values, with the six Integer setting IDs between lngUserID and
            ' strMessage. All six share a type, so reordering them here would still compile and
            ' would send each value under another parameter's element without any error.
            Dim results() As Object = Me.Invoke("UserProfileSave", New Object() {strAccessCode, lngUserID, DefaultViewID, RecordSizeID, ResourceFileID, TimeZoneID, DateTimeFormatID, MeasurementSystemID, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean result takes index 0, which puts the message at 1.
            strMessage = CType(results(1),String)
            ' CType to Boolean turns an empty result into False, the same value as a refused save,
            ' so strMessage is the only way to tell the two apart.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUserProfileSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DefaultViewID As Integer, ByVal RecordSizeID As Integer, ByVal ResourceFileID As Integer, ByVal TimeZoneID As Integer, ByVal DateTimeFormatID As Integer, ByVal MeasurementSystemID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match UserProfileSave exactly, for the same positional
            ' reason as the blocking call.
            Return Me.BeginInvoke("UserProfileSave", New Object() {strAccessCode, lngUserID, DefaultViewID, RecordSizeID, ResourceFileID, TimeZoneID, DateTimeFormatID, MeasurementSystemID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserProfileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Blocks until the profile save reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' An empty result converts to False here too.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserDashboardWidgetSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserDashboardWidgetSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DashboardWidgetID As Integer, ByVal isfirsttime As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' isfirsttime goes out as a plain Boolean element beside the user and widget IDs,
            ' ahead of strMessage and the context strings.
            Dim results() As Object = Me.Invoke("UserDashboardWidgetSave", New Object() {strAccessCode, lngUserID, DashboardWidgetID, isfirsttime, strMessage, strModuleName, strPageName, strUserName})
            ' Boolean result at 0, message at 1.
            strMessage = CType(results(1),String)
            ' False can come from the server or from an empty result element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginUserDashboardWidgetSave(ByVal strAccessCode As String, ByVal lngUserID As Integer, ByVal DashboardWidgetID As Integer, ByVal isfirsttime As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns the handle for EndUserDashboardWidgetSave.
            Return Me.BeginInvoke("UserDashboardWidgetSave", New Object() {strAccessCode, lngUserID, DashboardWidgetID, isfirsttime, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserDashboardWidgetSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Waits for the widget save reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call.
            strMessage = CType(results(1),String)
            ' Casts the saved flag.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserPermissionsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its current value goes out with the paging, filter and
            ' sort arguments, and the server's value replaces it on return.
            Dim results() As Object = Me.Invoke("UserPermissionsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With one return value and two ByRef values the reply is {table, count, message}, in
            ' the order the ByRef parameters appear in the signature. Example: a reply of {table,
            ' 250, text} sets intTotalRecCount to 250. A missing count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is last, at index 2, because intTotalRecCount comes before it in the
            ' signature.
            strMessage = CType(results(2),String)
            ' The table is at index 0; an empty result gives Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserPermissionsList(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here because their reply values only come
            ' back through EndUserPermissionsList.
            Return Me.BeginInvoke("UserPermissionsList", New Object() {strAccessCode, lngUserID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserPermissionsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the list reply arrives; asyncResult must come from
            ' BeginUserPermissionsList for the three-slot layout to hold.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at index 1, as in the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Returns the page of rows from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TimeZoneList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeZoneList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes no record key, only the access code, the message and the three context
            ' strings.
            Dim results() As Object = Me.Invoke("TimeZoneList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Message at 1, after the table.
            strMessage = CType(results(1),String)
            ' Returns Nothing when the reply has no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTimeZoneList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values as TimeZoneList, in the same order.
            Return Me.BeginInvoke("TimeZoneList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTimeZoneList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the time zone reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DateTimeFormatList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DateTimeFormatList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument shape as TimeZoneList; only the operation name differs.
            Dim results() As Object = Me.Invoke("DateTimeFormatList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Message follows the table at index 1.
            strMessage = CType(results(1),String)
            ' Casts the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDateTimeFormatList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of DateTimeFormatList.
            Return Me.BeginInvoke("DateTimeFormatList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDateTimeFormatList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the format list reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAllowedModuleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAllowedModuleList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strUserID As Integer) As System.Data.DataTable
            ' strUserID is declared Integer and goes out last, after strUserName, because the
            ' array follows this signature's order.
            Dim results() As Object = Me.Invoke("UserAllowedModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, strUserID})
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Casts the returned table; an empty result gives Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginUserAllowedModuleList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strUserID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match UserAllowedModuleList, with strUserID last.
            Return Me.BeginInvoke("UserAllowedModuleList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName, strUserID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUserAllowedModuleList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the module list reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserPermissionsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByVal bolCanView As Boolean, ByVal intAccessType As Integer, ByVal lngSecurityGruopID As Long, ByVal strFeatures As String, ByVal bolIsLocation As Boolean, ByVal bolHasPrivateNotes As Boolean, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Sends thirteen values, including three Boolean flags and the feature string, all
            ' ahead of strUsername and strMessage. Several neighbouring parameters share a type,
            ' so their order here has to be kept by hand.
            Dim results() As Object = Me.Invoke("UserPermissionsSave", New Object() {strAccessCode, lngUserID, intModuleID, bolCanView, intAccessType, lngSecurityGruopID, strFeatures, bolIsLocation, bolHasPrivateNotes, strUsername, strMessage, strModuleName, strPageName})
            ' A Sub with one ByRef value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserPermissionsSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intModuleID As Integer, ByVal bolCanView As Boolean, ByVal intAccessType As Integer, ByVal lngSecurityGruopID As Long, ByVal strFeatures As String, ByVal bolIsLocation As Boolean, ByVal bolHasPrivateNotes As Boolean, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same thirteen values in the same order as UserPermissionsSave.
            Return Me.BeginInvoke("UserPermissionsSave", New Object() {strAccessCode, lngUserID, intModuleID, bolCanView, intAccessType, lngSecurityGruopID, strFeatures, bolIsLocation, bolHasPrivateNotes, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserPermissionsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the permission save reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserLocationSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Sends the user, location and location group IDs, with strUsername placed before
            ' strMessage.
            Dim results() As Object = Me.Invoke("UserLocationSave", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strUsername, strMessage, strModuleName, strPageName})
            ' The message is the sole reply value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserLocationSave(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of UserLocationSave; the order must stay the same as the blocking call.
            Return Me.BeginInvoke("UserLocationSave", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the location save reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserLocationDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Unlike UserLocationSave, strUserName comes last here, after the page name; each
            ' array follows its own method's signature.
            Dim results() As Object = Me.Invoke("UserLocationDelete", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strMessage, strModuleName, strPageName, strUserName})
            ' Only the message comes back, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUserLocationDelete(ByVal strAccessCode As String, ByVal lngUserID As Long, ByVal intLocationID As Integer, ByVal intLocationGroupID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps strUserName last, as the blocking UserLocationDelete does.
            Return Me.BeginInvoke("UserLocationDelete", New Object() {strAccessCode, lngUserID, intLocationID, intLocationGroupID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUserLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the location delete reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserPermissionDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UserPermissionDelete(ByVal strAccessCode As String, ByVal intUserPermissionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Identifies the record by a single Integer permission ID rather than by user and
            ' module, plus the usual message and context strings.
            Dim results() As Object = Me.Invoke("UserPermissionDelete", New Object() {strAccessCode, intUserPermissionID, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub with one ByRef value, the reply holds only the message, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace

' Client-side SOAP proxy methods that send requests about contract template locations and files,
' downloads, help content, shipments, user permissions, security groups, service tickets, shipment
' e-mail notifications and SKU relationships to a remote web service. Most operations have a
' blocking method that calls Invoke, plus a Begin/End pair that wraps BeginInvoke and EndInvoke
' for asynchronous use. Arguments are sent as an Object array in the order the service declares
' them. The reply is an Object array with the return value first, if there is one, followed by
' each ByRef parameter in declaration order. Each End method must receive the IAsyncResult from
' its matching Begin call. The operation-name string must match a method of this class that
' carries SoapDocumentMethodAttribute, because the framework reads the SOAP action and parameter
' layout from that method.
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
        Public Function BeginContractTemplateLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the ContractTemplateLocationDetail request without blocking the caller. The
            ' six values go into the request in the service's parameter order, and strMessage is
            ' sent as an input value. Its reply text only comes back through
            ' EndContractTemplateLocationDetail. Keep the returned IAsyncResult for that End call;
            ' callback, if supplied, runs once the reply has arrived.
            Return Me.BeginInvoke("ContractTemplateLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractTemplateLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the reply has not arrived yet and rethrows any SOAP fault or
            ' transport error from the call. Failures therefore surface here, not in the Begin
            ' method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataTable return value occupies index 0, so the echoed strMessage sits at index
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intTemplateID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveDays As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Keep all 21 values in exactly the service's order: IDs, auto-receive settings, the
            ' seven ship-day flags from Sunday to Saturday, then strMessage and the caller
            ' details. Because IsNullable is set on their XmlElementAttribute, a Nothing in
            ' intAutoReceiveDays or intAutoReceiveHours is sent as an explicit nil element rather
            ' than being left out.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationSave", New Object() {strAccessCode, intContractLocationID, intTemplateID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean outcome and the message are read from separate slots. For example, a
            ' reply of {True, "Saved"} returns True and sets strMessage to "Saved". A False result
            ' can still come with message text, so callers that only test the Boolean see half the
            ' reply.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginContractTemplateLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intTemplateID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, ByVal intAutoReceiveDays As System.Nullable(Of Integer), ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This asynchronous form takes the two Nullable values without the IsNullable
            ' attribute and takes strMessage by value. The request layout still comes from the
            ' attributed ContractTemplateLocationSave method found by this name, so both forms
            ' produce the same XML.
            Return Me.BeginInvoke("ContractTemplateLocationSave", New Object() {strAccessCode, intContractLocationID, intTemplateID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractTemplateLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Reads the same two slots as the blocking form: index 0 holds the Boolean result and
            ' index 1 the message. A change to how one form unpacks the reply has to be mirrored
            ' in the other.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' A Sub has no return value, so the reply array starts directly with the ByRef
            ' parameters. Here strMessage is its only entry.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The index is 0 here, unlike the Function methods, because no return slot comes
            ' first. For example, a reply of {"Deleted"} sets strMessage to that text.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginContractTemplateLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the delete without blocking. strMessage travels by value and its reply text
            ' is only available from EndContractTemplateLocationDelete.
            Return Me.BeginInvoke("ContractTemplateLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndContractTemplateLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Rethrows any failure from the remote delete. On success the message is the single
            ' reply entry at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateFileSave(ByVal strAccessCode As String, ByVal intTemplateID As Integer, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' FileData is sent as base64Binary text inside the SOAP body, which makes it about a
            ' third larger than the raw bytes; a 3000-byte file becomes 4000 base64 characters. In
            ' this operation strUserName and strS3FilePath come before strMessage, and the module
            ' and page names come last, so the array order differs from most other calls here.
            Dim results() As Object = Me.Invoke("ContractTemplateFileSave", New Object() {strAccessCode, intTemplateID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginContractTemplateFileSave(ByVal strAccessCode As String, ByVal intTemplateID As Integer, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the upload asynchronously. The base64 encoding of FileData is taken from the
            ' blocking ContractTemplateFileSave, which is found by this operation name, so the
            ' attribute does not need repeating here.
            Return Me.BeginInvoke("ContractTemplateFileSave", New Object() {strAccessCode, intTemplateID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndContractTemplateFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Index 0 is the Boolean outcome of the upload and index 1 the message returned with
            ' it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDownloadsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDownloadsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The only inputs are the access code, the message and the caller details; nothing
            ' filters the list. If the reply carries no table, CType turns a Nothing in results(0)
            ' into a Nothing DataTable instead of throwing.
            Dim results() As Object = Me.Invoke("GetDownloadsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDownloadsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values, in the same order, as the blocking GetDownloadsList. strMessage is
            ' sent by value, and its reply text is read in EndGetDownloadsList.
            Return Me.BeginInvoke("GetDownloadsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDownloadsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Index 1 holds the message and index 0 the DataTable of downloads, matching the
            ' blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelpContentByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelpContentByPage(ByVal strAccessCode As String, ByVal strContentPageName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strContentPageName picks the help content; strPageName is a separate value
            ' describing the calling page. Do not swap the two, because they sit in different
            ' slots of the request array.
            Dim results() As Object = Me.Invoke("HelpContentByPage", New Object() {strAccessCode, strContentPageName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginHelpContentByPage(ByVal strAccessCode As String, ByVal strContentPageName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the help lookup asynchronously. Argument order is identical to
            ' HelpContentByPage, and strMessage is only an input here.
            Return Me.BeginInvoke("HelpContentByPage", New Object() {strAccessCode, strContentPageName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndHelpContentByPage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the reply exactly as the blocking form does: table at 0, message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScannerShipmentID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScannerShipmentID(ByVal strAccessCode As String, ByVal strAppUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strAppUserName is sent as its own argument, ahead of strMessage, and is separate
            ' from strUserName, which comes last with the other caller details.
            Dim results() As Object = Me.Invoke("GetScannerShipmentID", New Object() {strAccessCode, strAppUserName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetScannerShipmentID(ByVal strAccessCode As String, ByVal strAppUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the scanner shipment lookup without blocking. The six values keep the order
            ' of GetScannerShipmentID.
            Return Me.BeginInvoke("GetScannerShipmentID", New Object() {strAccessCode, strAppUserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetScannerShipmentID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any fault from the remote call. Otherwise the DataTable is
            ' returned and the message is copied back from index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShipmentById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShipmentById(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Here strUserName is the third argument, before strMessage, unlike in
            ' GetScannerShipmentID where it comes last. Reordering the array to match the other
            ' methods would put the user name into the message slot on the service side.
            Dim results() As Object = Me.Invoke("GetShipmentById", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetShipmentById(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous form keeps the same unusual order: shipment ID, user name, then
            ' message, module and page.
            Return Me.BeginInvoke("GetShipmentById", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetShipmentById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The reply still lists the return value first and then the single ByRef message, so
            ' the indexes are 0 and 1 as elsewhere.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NeedUserName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub NeedUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strLocationName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' NeedUserName sends no page or user name: the five values are access code, e-mail,
            ' location name, message and module name, in that order.
            Dim results() As Object = Me.Invoke("NeedUserName", New Object() {strAccessCode, strEmail, strLocationName, strMessage, strModuleName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginNeedUserName(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strLocationName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the request without blocking. strMessage is passed by value, and its reply
            ' text is read in EndNeedUserName.
            Return Me.BeginInvoke("NeedUserName", New Object() {strAccessCode, strEmail, strLocationName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndNeedUserName(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' As a Sub-style operation, the reply holds only the message, at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteUserPermission(ByVal strAccessCode As String, ByVal inUserId As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' inUserId selects the user whose permission is removed, and strUserName follows it,
            ' before strMessage and the module name.
            Dim results() As Object = Me.Invoke("DeleteUserPermission", New Object() {strAccessCode, inUserId, strUserName, strMessage, strModuleName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteUserPermission(ByVal strAccessCode As String, ByVal inUserId As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the permission delete asynchronously, with the same argument order as
            ' DeleteUserPermission.
            Return Me.BeginInvoke("DeleteUserPermission", New Object() {strAccessCode, inUserId, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteUserPermission(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any delete failure. Otherwise the only reply entry, the message,
            ' is copied back from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSecurityGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSecurityGroup(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal inUserId As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec, intEndRec, filterDynamic, sortcolumn and sortdir are passed to the
            ' service unchanged, with no checking on this side. intTotalRecCount is sent as an
            ' input as well, because ByRef parameters travel in both directions.
            Dim results() As Object = Me.Invoke("GetUserSecurityGroup", New Object() {strAccessCode, intStartRec, intEndRec, inUserId, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply order is the return value, then the ByRef parameters as declared: index 0 the
            ' DataTable, index 1 intTotalRecCount, index 2 strMessage. For example, {table, 57,
            ' "OK"} returns the table, sets the count to 57 and the message to "OK".
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetUserSecurityGroup(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal inUserId As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' In this form intTotalRecCount and strMessage are passed by value. The service's
            ' count and message come back only through EndGetUserSecurityGroup.
            Return Me.BeginInvoke("GetUserSecurityGroup", New Object() {strAccessCode, intStartRec, intEndRec, inUserId, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetUserSecurityGroup(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Reads three slots in the same order as the blocking form, so the count and message
            ' indexes must stay 1 and 2 for as long as the service declares those two ByRef values
            ' in that order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteServiceTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteServiceTicket(ByVal strAccessCode As String, ByVal inServiceTransactionId As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' inServiceTransactionId identifies the ticket to delete. The five values follow the
            ' same pattern as the other delete operations: access code, ID, user name, message,
            ' module name.
            Dim results() As Object = Me.Invoke("DeleteServiceTicket", New Object() {strAccessCode, inServiceTransactionId, strUserName, strMessage, strModuleName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteServiceTicket(ByVal strAccessCode As String, ByVal inServiceTransactionId As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the ticket delete without blocking. strMessage is only an input here.
            Return Me.BeginInvoke("DeleteServiceTicket", New Object() {strAccessCode, inServiceTransactionId, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteServiceTicket(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The message is the only reply entry, at index 0. Any failure is rethrown by
            ' EndInvoke instead of being reported in the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserSecurityGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteUserSecurityGroup(ByVal strAccessCode As String, ByVal inUserSecurityGroupID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String)
            ' inUserSecurityGroupID names the group membership to remove. The argument layout
            ' matches DeleteUserPermission and DeleteServiceTicket.
            Dim results() As Object = Me.Invoke("DeleteUserSecurityGroup", New Object() {strAccessCode, inUserSecurityGroupID, strUserName, strMessage, strModuleName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteUserSecurityGroup(ByVal strAccessCode As String, ByVal inUserSecurityGroupID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the security group delete asynchronously, with the same five values in the
            ' same order.
            Return Me.BeginInvoke("DeleteUserSecurityGroup", New Object() {strAccessCode, inUserSecurityGroupID, strUserName, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteUserSecurityGroup(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Copies the single returned message from index 0 into the caller's variable.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentEmailNotificationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentEmailNotificationList(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This operation sends no page name; strUserName follows the module name, so its
            ' argument list is shorter than the other list lookups.
            Dim results() As Object = Me.Invoke("ShipmentEmailNotificationList", New Object() {strAccessCode, intShipmentID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentEmailNotificationList(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the notification list request without blocking. The five values keep the
            ' blocking method's order.
            Return Me.BeginInvoke("ShipmentEmailNotificationList", New Object() {strAccessCode, intShipmentID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentEmailNotificationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The DataTable comes from index 0 and the message from index 1, as with every
            ' Function operation that has a single ByRef message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal lngSupplierID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The relationship, location, SKU, supplier IDs and lngQuantity are Long and go out as
            ' 64-bit XML integers. strPartNumber sits between lngSKUID and lngQuantity, so this
            ' array needs care when values are added.
            Dim results() As Object = Me.Invoke("SKURelationshipSave", New Object() {strAccessCode, lngSKURelationshipID, lngLocationID, lngSKUID, strPartNumber, lngQuantity, lngSupplierID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipSave(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal lngLocationID As Long, ByVal lngSKUID As Long, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal lngSupplierID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the save asynchronously with the same eleven values. strMessage is passed by
            ' value and returned only by EndSKURelationshipSave.
            Return Me.BeginInvoke("SKURelationshipSave", New Object() {strAccessCode, lngSKURelationshipID, lngLocationID, lngSKUID, strPartNumber, lngQuantity, lngSupplierID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' A Sub-style reply again: the message is the only entry, at index 0, and EndInvoke
            ' rethrows any failure of the save.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
    End Class
    
End Namespace

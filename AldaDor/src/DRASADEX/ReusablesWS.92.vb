' Exposes remote SOAP operations on locations, SKU minimums, test sessions, devices and dock doors
' as ordinary methods on a SoapHttpClientProtocol proxy. Most operations appear as a blocking
' method that calls Invoke and as a Begin/End pair that calls BeginInvoke and EndInvoke, so a
' caller can start a request and collect the answer later. Each path gives the base class an
' operation name and an object array of arguments in signature order. Each path gets back an
' object array with the return value first, followed by every ByRef value. Every request sends the
' access code first, and nearly every one returns a server message through a ByRef strMessage, so
' callers should read that message after each call.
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
        Public Function BeginLocationSnapshotDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strType As String, ByVal intSKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke finds the SOAP binding metadata by this operation-name string, so the
            ' string must match a method on this class that carries SoapDocumentMethodAttribute,
            ' because the Begin method has none of its own. The array is matched to that method's
            ' parameters by position. That includes strMessage, which is sent as an input value
            ' even though only the End call reads the server's value back.
            Return Me.BeginInvoke("LocationSnapshotDetail", New Object() {strAccessCode, lngLocationID, lngStatusID, strType, intSKUID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationSnapshotDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the request started by BeginLocationSnapshotDetail finishes,
            ' and rethrows a SOAP fault or transport error as an exception; the handle passed in
            ' must be the one that Begin call returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The response array puts the return value at index 0 and the ByRef values after it in
            ' declaration order; with one ByRef parameter, the message sits at index 1.
            strMessage = CType(results(1),String)
            ' CType of a Nothing element yields Nothing, so a reply without a table reaches the
            ' caller as a null DataTable rather than as an exception.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUMinimum", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUMinimum(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            ' Invoke serializes the array as a wrapped document/literal request, one child element
            ' per parameter taken by position, then sends it synchronously and blocks for the
            ' reply. Because strMessage is ByRef, it goes out with whatever the caller put in it
            ' and is then overwritten from the response.
            Dim results() As Object = Me.Invoke("SKUMinimum", New Object() {strAccessCode, lngLocationID, strModuleName, strUsername, strMessage})
            ' The DataTable occupies index 0, so the single ByRef value, the message, is at index
            ' 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUMinimum(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name as the blocking SKUMinimum, so the request shape and
            ' namespaces come from that method's attribute. Here strMessage is ByVal and is only
            ' sent; its returned value comes back through EndSKUMinimum.
            Return Me.BeginInvoke("SKUMinimum", New Object() {strAccessCode, lngLocationID, strModuleName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUMinimum(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the handle from BeginSKUMinimum; EndInvoke waits if the reply has not
            ' arrived yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking call: return value first, message second.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTestSessionIsMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTestSessionIsMaster(ByVal strAccessCode As String, ByVal barcode As String, ByVal testid As Integer, ByRef strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' A Sub has no return slot, so the response array starts directly with the ByRef
            ' values. The only one here, strmessage, lands at index 0 rather than 1. testid is
            ' typed Integer, so it is serialized as an int element, and changing its type changes
            ' the request schema the server sees.
            Dim results() As Object = Me.Invoke("UpdateTestSessionIsMaster", New Object() {strAccessCode, barcode, testid, strmessage, strModuleName, strPageName, strUserName})
            ' Index 0 is used because there is no return value ahead of the message.
            strmessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginUpdateTestSessionIsMaster(ByVal strAccessCode As String, ByVal barcode As String, ByVal testid As Integer, ByVal strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strmessage is an input-only value on the asynchronous path; the server's updated
            ' text comes back only through EndUpdateTestSessionIsMaster.
            Return Me.BeginInvoke("UpdateTestSessionIsMaster", New Object() {strAccessCode, barcode, testid, strmessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpdateTestSessionIsMaster(ByVal asyncResult As System.IAsyncResult, ByRef strmessage As String)
            ' Must be given the handle from BeginUpdateTestSessionIsMaster; EndInvoke throws here
            ' if the server replied with a fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, as in the blocking Sub, because neither version returns a value.
            strmessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestSaveGroupName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TestSaveGroupName(ByVal strAccessCode As String, ByVal testmasterid As Integer, ByVal groupname As String, ByVal testid As Integer, ByRef strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Eight values go out by position: the access code, master id, group name, test id,
            ' the in/out message, then the module, page and user names. Inserting a parameter into
            ' the signature without updating this array would shift every later value onto the
            ' wrong element.
            Dim results() As Object = Me.Invoke("TestSaveGroupName", New Object() {strAccessCode, testmasterid, groupname, testid, strmessage, strModuleName, strPageName, strUserName})
            ' As in the other Subs, the lone ByRef value is the first item of the response array.
            strmessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTestSaveGroupName(ByVal strAccessCode As String, ByVal testmasterid As Integer, ByVal groupname As String, ByVal testid As Integer, ByVal strmessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs when the reply arrives, and asyncState is handed back as the
            ' AsyncState of the returned IAsyncResult so the callback can identify the request.
            Return Me.BeginInvoke("TestSaveGroupName", New Object() {strAccessCode, testmasterid, groupname, testid, strmessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTestSaveGroupName(ByVal asyncResult As System.IAsyncResult, ByRef strmessage As String)
            ' Pairs only with BeginTestSaveGroupName; the operation name in the results must match
            ' for index 0 to be the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strmessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeviceDelete(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The device id is sent as a Long, which is serialized as a long element. Apart from
            ' the access code, it is the only value sent that is not the message or a caller name.
            Dim results() As Object = Me.Invoke("DeviceDelete", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' No return value, so the message comes back at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeviceDelete(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent as a plain input here; the server's reply text comes back through
            ' EndDeviceDelete.
            Return Me.BeginInvoke("DeviceDelete", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeviceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the delete request finishes, and throws on a fault instead of setting
            ' the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Takes the same arguments as DeviceDelete but returns a DataSet, which can hold
            ' several tables; the proxy only casts what the serializer produced and does not
            ' inspect its tables.
            Dim results() As Object = Me.Invoke("DeviceDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataSet sits at index 0, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is identical to the blocking call's; only the callback and state
            ' are added.
            Return Me.BeginInvoke("DeviceDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Must be given the handle from BeginDeviceDetail; the result layout matches the
            ' blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A reply with no DataSet element reaches the caller as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceImageDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceImageDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' For the same device id this returns a single DataTable, whereas DeviceDetail returns
            ' a DataSet.
            Dim results() As Object = Me.Invoke("DeviceImageDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName})
            ' One ByRef parameter, so the message is at index 1 after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceImageDetail(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' As with the other Begin methods, the request metadata is taken by name from the
            ' blocking DeviceImageDetail.
            Return Me.BeginInvoke("DeviceImageDetail", New Object() {strAccessCode, lngDeviceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceImageDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply and unpacks it exactly as the blocking version does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values go out in signature order, including the start and end record
            ' numbers, the filter, sort column and direction, and a preferred location.
            ' intTotalRecCount is sent too because it is ByRef, even though its input value is
            ' just carried along.
            Dim results() As Object = Me.Invoke("DeviceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef parameters make a three-item array: index 0 is the table, index 1 the
            ' count, and index 2 the message, in the order they appear in the signature. A missing
            ' count element converts to 0 through CType.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count because strMessage is declared after
            ' intTotalRecCount.
            strMessage = CType(results(2),String)
            ' The table is returned last, after both ByRef values have been assigned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Here intTotalRecCount and strMessage are sent as plain values; the server's count
            ' and message come back only from EndDeviceGridView.
            Return Me.BeginInvoke("DeviceGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the handle from BeginDeviceGridView so that the array has the
            ' three-item layout read below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the total count, for example a three-item reply of table, 340 and ""
            ' sets the count to 340 and the message to an empty string.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceStatuses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceStatuses(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, the message and three caller names are sent; there is no id or
            ' filter argument.
            Dim results() As Object = Me.Invoke("DeviceStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the table fills index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceStatuses(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array matches the blocking DeviceStatuses exactly, with the callback
            ' and state appended.
            Return Me.BeginInvoke("DeviceStatuses", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceStatuses(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply from BeginDeviceStatuses and unpacks it as the blocking call
            ' does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceFunctions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceFunctions(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument shape as DeviceStatuses; only the operation name, and therefore the
            ' server method reached, differs.
            Dim results() As Object = Me.Invoke("DeviceFunctions", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceFunctions(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Request metadata is looked up by name from the blocking DeviceFunctions.
            Return Me.BeginInvoke("DeviceFunctions", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceFunctions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must be paired with BeginDeviceFunctions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceFunctionStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeviceFunctionStatus(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same five arguments as DeviceStatuses and DeviceFunctions, sent under a third
            ' operation name.
            Dim results() As Object = Me.Invoke("DeviceFunctionStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The table is at index 0 and the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDeviceFunctionStatus(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Metadata comes from the blocking DeviceFunctionStatus through the name string.
            Return Me.BeginInvoke("DeviceFunctionStatus", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeviceFunctionStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must be paired with BeginDeviceFunctionStatus; it rethrows a fault from the server.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeviceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeviceSave(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSerialNumber As String, ByVal lngDeviceCategoryID As Long, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strOSVersion As String, ByVal strAppVersion As String, ByVal strIPAddress As String, ByVal strUsername As String, ByVal bitActive As Boolean, ByVal intStatus As Integer, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strUserNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Twenty-five values go out by position. Many neighbouring parameters are Strings,
            ' such as strNotes, strXCord, strYCord and strUserNotes, so a reordering mistake here
            ' still compiles and runs but sends values under the wrong element names.
            ' dtDateInstalled is serialized as a dateTime and bitActive as a boolean.
            Dim results() As Object = Me.Invoke("DeviceSave", New Object() {strAccessCode, lngDeviceID, strSerialNumber, lngDeviceCategoryID, lngLocationID, strManufacturer, strModelNumber, strOSVersion, strAppVersion, strIPAddress, strUsername, bitActive, intStatus, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strUserNotes, strMessage, strModuleName, strPageName})
            ' No return value, so the only ByRef value, the message, is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeviceSave(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByVal strSerialNumber As String, ByVal lngDeviceCategoryID As Long, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strOSVersion As String, ByVal strAppVersion As String, ByVal strIPAddress As String, ByVal strUsername As String, ByVal bitActive As Boolean, ByVal intStatus As Integer, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strUserNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The long argument list must stay in step with the blocking DeviceSave's signature,
            ' because the metadata and element names are taken from that method.
            Return Me.BeginInvoke("DeviceSave", New Object() {strAccessCode, lngDeviceID, strSerialNumber, lngDeviceCategoryID, lngLocationID, strManufacturer, strModelNumber, strOSVersion, strAppVersion, strIPAddress, strUsername, bitActive, intStatus, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strUserNotes, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeviceSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the handle from BeginDeviceSave; index 0 is the message, as in the
            ' blocking Sub.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameter list and response layout as DeviceGridView; only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("DockDoorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count is at index 1 and the message at index 2, following the order of the two
            ' ByRef parameters.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are sent as inputs only; the server's values come back through
            ' EndDockDoorGridView.
            Return Me.BeginInvoke("DockDoorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must be paired with BeginDockDoorGridView so that the three-item layout holds.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorsImageSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorsImageSave(ByVal strAccessCode As String, ByVal lngDockDoorsID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytImage() As Byte, ByVal strImageName As String, ByVal strImageExt As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The XmlElementAttribute on bytImage makes the serializer send the bytes as base64
            ' text, which grows the payload by about a third: a 3,000-byte image travels as 4,000
            ' characters.
            Dim results() As Object = Me.Invoke("DockDoorsImageSave", New Object() {strAccessCode, lngDockDoorsID, bytImage, strImageName, strImageExt, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean result is at index 0, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' CType of a Nothing element to Boolean yields False, so a reply without a result
            ' reads as an unsuccessful save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorsImageSave(ByVal strAccessCode As String, ByVal lngDockDoorsID As Long, ByVal bytImage() As Byte, ByVal strImageName As String, ByVal strImageExt As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This signature has no base64 attribute, but the request is built from the metadata
            ' of the blocking DockDoorsImageSave, found by name, so the bytes are encoded the same
            ' way.
            Return Me.BeginInvoke("DockDoorsImageSave", New Object() {strAccessCode, lngDockDoorsID, bytImage, strImageName, strImageExt, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorsImageSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Must be given the handle from BeginDockDoorsImageSave; a fault is thrown here rather
            ' than returned as False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' As in the blocking call, a missing result element becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorsImageDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorsImageDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByRef strMessage As String) As System.Data.DataTable
            ' strMessage is last in the request array, matching its place in this signature. It
            ' still comes back at index 1, because the response lists only the return value and
            ' the ByRef values.
            Dim results() As Object = Me.Invoke("DockDoorsImageDetail", New Object() {strAccessCode, lngDockDoorID, strModuleName, strPageName, strUserName, strMessage})
            strMessage = CType(results(1),String)
            ' The table at index 0 is returned to the caller after the message has been assigned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

' Client-side SOAP calls to a remote web service, with each operation offered as a blocking method
' built on Invoke and as a Begin/End pair that splits the same call around BeginInvoke and
' EndInvoke. Arguments are packed into an object array in the exact order of the service's wrapped
' request. The reply comes back as an object array whose slot 0 is the return value for Functions,
' or the first ByRef output for Subs, with the remaining outputs following in order. Begin methods
' take the ByRef outputs ByVal because at that point their values are only sent, and the matching
' End method copies the returned values into its ByRef arguments. Every call carries an access
' code, module, page and user name strings, and strMessage travels both in and out.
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
        ''' Starts Location_AddComment without blocking. BeginInvoke takes the SOAP action,
        ''' namespaces and element names from the attributed method of this class whose name matches
        ''' this string exactly, so a typo in the string fails at run time rather than at compile
        ''' time. The locatiohistoryid and strMessage values given here are sent as their current
        ''' values. callback runs when the reply arrives, and asyncState is handed back through the
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginLocation_AddComment(ByVal strAccessCode As String, ByVal comment As String, ByVal locationid As Integer, ByVal locatiohistoryid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Location_AddComment", New Object() {strAccessCode, comment, locationid, locatiohistoryid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginLocation_AddComment. EndInvoke blocks
        ''' until the reply is in and rethrows any SOAP fault or transport error from the call, so
        ''' exceptions surface here rather than in the Begin method.
        ''' </summary>
        Public Sub EndLocation_AddComment(ByVal asyncResult As System.IAsyncResult, ByRef locatiohistoryid As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is locatiohistoryid and slot 1 is strMessage, matching the order of the ByRef
            ' parameters. If slot 0 is Nothing, CType yields 0 instead of throwing.
            locatiohistoryid = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style means the arguments are serialized inside one element
        ''' named after the operation, each as a child element named after its parameter. Renaming a
        ''' parameter of this method therefore changes the XML the service receives. The first
        ''' attribute argument is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Location_SaveAttachment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Location_SaveAttachment(ByVal strAccessCode As String, ByVal locationhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Invoke blocks until the response arrives. strMessage is sent in the fifth position
            ' even though it is also an output, so whatever the caller holds in it reaches the
            ' service.
            Dim results() As Object = Me.Invoke("Location_SaveAttachment", New Object() {strAccessCode, locationhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub, the reply has no return slot, so the single output strMessage sits at
            ' index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' locationhistoryid is a Long here, while EndLocation_AddComment yields an Integer. An
        ''' Integer widens implicitly, so that value can be passed straight in.
        ''' </summary>
        Public Function BeginLocation_SaveAttachment(ByVal strAccessCode As String, ByVal locationhistoryid As Long, ByVal filename As String, ByVal FilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Location_SaveAttachment", New Object() {strAccessCode, locationhistoryid, filename, FilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginLocation_SaveAttachment. Passing an IAsyncResult from another Begin
        ''' method makes EndInvoke throw.
        ''' </summary>
        Public Sub EndLocation_SaveAttachment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLocationRule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteLocationRule(ByVal strAccessCode As String, ByVal locationruleid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only locationruleid names the rule. A fault reply makes Invoke raise a
            ' SoapException. Any other outcome reaches the caller only through strMessage, since
            ' this Sub returns nothing.
            Dim results() As Object = Me.Invoke("DeleteLocationRule", New Object() {strAccessCode, locationruleid, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The strMessage given here is sent but never updated. The reply text is read only by
        ''' EndDeleteLocationRule.
        ''' </summary>
        Public Function BeginDeleteLocationRule(ByVal strAccessCode As String, ByVal locationruleid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteLocationRule", New Object() {strAccessCode, locationruleid, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this before the call completes blocks the calling thread until the reply is in.
        ''' </summary>
        Public Sub EndDeleteLocationRule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLocationRule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveLocationRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intRuleID As Integer, ByVal intLocationRuleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intLocationID, intRuleID and intLocationRuleID are sent as given with no client-side
            ' check. How a value such as 0 in any of them is treated is decided by the service.
            Dim results() As Object = Me.Invoke("SaveLocationRule", New Object() {strAccessCode, intLocationID, intRuleID, intLocationRuleID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Argument order must stay identical to the synchronous SaveLocationRule array, because
        ''' BeginInvoke maps positions onto that method's parameters.
        ''' </summary>
        Public Function BeginSaveLocationRule(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intRuleID As Integer, ByVal intLocationRuleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveLocationRule", New Object() {strAccessCode, intLocationID, intRuleID, intLocationRuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply holds only strMessage, so it is read from index 0 as in the blocking call.
        ''' </summary>
        Public Sub EndSaveLocationRule(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationRuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationRuleGridView(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' sortcolumn and sortdir come before filterDynamic here, while TiresGridViewList sends
            ' filterDynamic first. Argument lists therefore cannot be copied between the two calls
            ' by position, and all three are Strings, so a swap would still compile.
            ' intTotalRecCount is sent too, though only its returned value is used.
            Dim results() As Object = Me.Invoke("LocationRuleGridView", New Object() {strAccessCode, intLocationID, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {DataTable, intTotalRecCount, strMessage}. With a reply of {table, 57,
            ' ""}, intTotalRecCount becomes 57 and strMessage becomes "".
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' A Nothing in slot 0 comes back as Nothing rather than as an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here. Their current values are sent, and the
        ''' updated ones reach the caller only through EndLocationRuleGridView.
        ''' </summary>
        Public Function BeginLocationRuleGridView(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationRuleGridView", New Object() {strAccessCode, intLocationID, intStartRec, intEndRec, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Indices mirror the blocking LocationRuleGridView: 0 is the table, 1 the count, and 2 the
        ''' message.
        ''' </summary>
        Public Function EndLocationRuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllUserGridState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllUserGridState(ByVal strAccessCode As String, ByVal strModule As String, ByVal strGridName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strModule and strModuleName are separate wire parameters. Both are Strings, so
            ' passing them in the wrong order compiles but sends each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("GetAllUserGridState", New Object() {strAccessCode, strModule, strGridName, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds strMessage because slot 0 is taken by the returned DataTable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The argument order here must match the array in GetAllUserGridState.
        ''' </summary>
        Public Function BeginGetAllUserGridState(ByVal strAccessCode As String, ByVal strModule As String, ByVal strGridName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAllUserGridState", New Object() {strAccessCode, strModule, strGridName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table from slot 0 and the message from slot 1, the same as the blocking call.
        ''' </summary>
        Public Function EndGetAllUserGridState(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateGridStateJson", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateGridStateJson(ByVal strAccessCode As String, ByVal intGridStateID As Integer, ByVal strGridJson As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strGridJson is passed as a plain string. The client does no parsing or validation of
            ' it, and XML serialization escapes characters such as < and & on the wire.
            Dim results() As Object = Me.Invoke("UpdateGridStateJson", New Object() {strAccessCode, intGridStateID, strGridJson, strMessage, strModuleName, strPageName, strUserName})
            ' The reply carries only strMessage, so nothing confirms the update apart from that
            ' text or a thrown fault.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The JSON string is captured into the argument array when the call starts, so changing
        ''' the caller's variable afterwards does not affect the request.
        ''' </summary>
        Public Function BeginUpdateGridStateJson(ByVal strAccessCode As String, ByVal intGridStateID As Integer, ByVal strGridJson As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateGridStateJson", New Object() {strAccessCode, intGridStateID, strGridJson, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message lands at index 0 because the operation has no return value.
        ''' </summary>
        Public Sub EndUpdateGridStateJson(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentFileSave(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strFileName As String, ByVal strUserName As String, ByVal strS3FilePath As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Unlike most calls here, strUserName comes fourth, before strS3FilePath and
            ' strMessage, with strModuleName and strPageName last. The array must keep that order
            ' to line up with the parameters.
            Dim results() As Object = Me.Invoke("ShipmentFileSave", New Object() {strAccessCode, intShipmentID, strFileName, strUserName, strS3FilePath, strMessage, strModuleName, strPageName})
            ' The reply is {Boolean, strMessage}. If slot 0 is Nothing, CType turns it into False,
            ' which cannot be told apart from an explicit False.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Mirrors the odd parameter order of ShipmentFileSave, with strUserName before
        ''' strS3FilePath.
        ''' </summary>
        Public Function BeginShipmentFileSave(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strFileName As String, ByVal strUserName As String, ByVal strS3FilePath As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentFileSave", New Object() {strAccessCode, intShipmentID, strFileName, strUserName, strS3FilePath, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from slot 0 and fills strMessage from slot 1.
        ''' </summary>
        Public Function EndShipmentFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagScrapWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagScrapWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Every numeric argument is a Long. strBarcode and lngSKUID are both sent, and the
            ' client does not reconcile them, so any check that they agree belongs to the service.
            Dim results() As Object = Me.Invoke("FlagScrapWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Output text only. The scrap request has no return value to test.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Parameter names here do not affect the XML, since BeginInvoke uses the names of the
        ''' attributed FlagScrapWithNS method.
        ''' </summary>
        Public Function BeginFlagScrapWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagScrapWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' strMessage is read from index 0, the only element of this reply.
        ''' </summary>
        Public Sub EndFlagScrapWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WaveRules_FilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WaveRules_FilterList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Beyond the access, module, page and user strings, no input narrows the list. The
            ' result is whatever DataTable the service returns.
            Dim results() As Object = Me.Invoke("WaveRules_FilterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' The DataTable occupies slot 0, which pushes strMessage to slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is only sent here. The reply text is retrieved by EndWaveRules_FilterList.
        ''' </summary>
        Public Function BeginWaveRules_FilterList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("WaveRules_FilterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same slot layout as WaveRules_FilterList: the table at 0 and the message at 1.
        ''' </summary>
        Public Function EndWaveRules_FilterList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFiles(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' GetFiles and DeleteFile take the same strType and intId pair in the same positions.
            ' A pair used to list files can be passed unchanged to DeleteFile.
            Dim results() As Object = Me.Invoke("GetFiles", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 is the message because the table occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The order must match the GetFiles array exactly.
        ''' </summary>
        Public Function BeginGetFiles(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFiles", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A Nothing table in slot 0 is returned as Nothing.
        ''' </summary>
        Public Function EndGetFiles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteFile(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strType is sent as free text with no client-side check of allowed values. An
            ' unexpected value is only reported back through strMessage or a fault.
            Dim results() As Object = Me.Invoke("DeleteFile", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername})
            ' Nothing but strMessage is returned, so the index is 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The arguments are captured when the call starts. The request cannot be changed or
        ''' cancelled through this method once begun.
        ''' </summary>
        Public Function BeginDeleteFile(ByVal strAccessCode As String, ByVal strType As String, ByVal intId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteFile", New Object() {strAccessCode, strType, intId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the delete reply arrives, then copies the message from index 0.
        ''' </summary>
        Public Sub EndDeleteFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditIncludeExcludeSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditIncludeExcludeSKU(ByVal strAccessCode As String, ByVal intAuditID As Integer, ByVal intSKUID As Integer, ByVal strAction As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strAction is a free-form String passed unchanged. strUserName sits fifth, before
            ' strMessage, rather than at the end as in most calls here.
            Dim results() As Object = Me.Invoke("AuditIncludeExcludeSKU", New Object() {strAccessCode, intAuditID, intSKUID, strAction, strUserName, strMessage, strModuleName, strPageName})
            ' The only output is strMessage at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Keeps the same unusual order as AuditIncludeExcludeSKU, with strUserName ahead of
        ''' strMessage.
        ''' </summary>
        Public Function BeginAuditIncludeExcludeSKU(ByVal strAccessCode As String, ByVal intAuditID As Integer, ByVal intSKUID As Integer, ByVal strAction As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditIncludeExcludeSKU", New Object() {strAccessCode, intAuditID, intSKUID, strAction, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the single returned message from index 0.
        ''' </summary>
        Public Sub EndAuditIncludeExcludeSKU(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerUnloaded", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerUnloaded(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngShipmentID is a Long, while ShipmentFileSave takes an Integer intShipmentID.
            ' Under Option Strict Off, passing a Long such as 3000000000 there compiles but throws
            ' an OverflowException, since it exceeds Integer.MaxValue.
            Dim results() As Object = Me.Invoke("TrailerUnloaded", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the sole output, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Its value travels as a Long, matching the blocking TrailerUnloaded.
        ''' </summary>
        Public Function BeginTrailerUnloaded(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerUnloaded", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginTrailerUnloaded. Faults are rethrown here.
        ''' </summary>
        Public Sub EndTrailerUnloaded(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresGridViewList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiresGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' filterDynamic precedes sortcolumn and sortdir here, the reverse of
            ' LocationRuleGridView. strType and the two serial-number strings come before the
            ' record range and are sent as given.
            Dim results() As Object = Me.Invoke("TiresGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {DataTable, intTotalRecCount, strMessage}. A Nothing count converts to
            ' 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount is ByVal. Its input value is sent, and the count returned by the
        ''' service is read only in EndTiresGridViewList.
        ''' </summary>
        Public Function BeginTiresGridViewList(ByVal strAccessCode As String, ByVal strType As String, ByVal strPalletSerialNumber As String, ByVal strProductSerialNumber As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresGridViewList", New Object() {strAccessCode, strType, strPalletSerialNumber, strProductSerialNumber, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same three-slot reply layout as TiresGridViewList: table, count, then message.
        ''' </summary>
        Public Function EndTiresGridViewList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total record count, because index 0 holds the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace

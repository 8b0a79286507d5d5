' Wraps a set of remote SOAP web operations as typed Visual Basic calls. Each call packs its
' arguments into an object array, sends it through the inherited Invoke, BeginInvoke and EndInvoke
' of SoapHttpClientProtocol, and casts the reply back. Most operations come as a blocking method
' plus a Begin/End pair; the blocking method carries the SOAP document attribute, and the pair
' reaches the same operation by passing the same name string. Replies arrive as an object array
' with the return value first when the method is a Function, then the ByRef parameters in
' declaration order, which is why strMessage sits at index 0 in Subs and at index 1 or 2 in
' Functions. Nearly every call sends an access code and module, page and user names alongside its
' own data, and reports text back through strMessage.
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
        ''' Starts the ProcessAdminFunction call and returns at once; strMessage is not a parameter
        ''' here and is obtained only by handing the returned IAsyncResult to
        ''' EndProcessAdminFunction. jsonColumnValue is sent as a plain string, so its content
        ''' travels as text inside the SOAP body and is not parsed on this side.
        ''' </summary>
        Public Function BeginProcessAdminFunction(ByVal strAccessCode As String, ByVal intAdminFunctionID As Integer, ByVal intFlagTypeId As Integer, ByVal intSKUId As Integer, ByVal intLocationId As Integer, ByVal jsonColumnValue As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ten values must stay in this order because the framework maps array positions,
            ' not names, onto the operation's parameters; callback and asyncState go to
            ' BeginInvoke and are not sent to the server.
            Return Me.BeginInvoke("ProcessAdminFunction", New Object() {strAccessCode, intAdminFunctionID, intFlagTypeId, intSKUId, intLocationId, jsonColumnValue, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginProcessAdminFunction on this same proxy instance; a
        ''' SOAP fault or transport error from the call surfaces here rather than in the Begin
        ''' method.
        ''' </summary>
        Public Sub EndProcessAdminFunction(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With no return value, slot 0 holds the only out value; a reply without that element
            ' converts to Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAP action, request and response namespaces, literal use and
        ''' wrapped style; wrapped means the arguments travel as child elements of one element named
        ''' after the operation, so renaming a parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DevelopmentMethodsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DevelopmentMethodsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value goes to the server as an input as well as
            ' coming back as an output.
            Dim results() As Object = Me.Invoke("DevelopmentMethodsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 because results(0) holds the returned table, and ByRef outputs always follow
            ' the return value.
            strMessage = CType(results(1),String)
            ' The table is built from the reply XML; if the reply holds no table, this returns
            ' Nothing rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage becomes ByVal in the Begin form: whatever the caller passes is sent, but the
        ''' server's message only comes back through EndDevelopmentMethodsList.
        ''' </summary>
        Public Function BeginDevelopmentMethodsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DevelopmentMethodsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same layout as the blocking form, table at 0 and message at 1, so both must
        ''' change together if the operation gains outputs.
        ''' </summary>
        Public Function EndDevelopmentMethodsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The server returns no value, so the message written back into strMessage is the call's
        ''' only result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveLocationPrivateNotes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveLocationPrivateNotes(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strPrivateNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' intLocationID and strPrivateNotes are sent exactly as given; no length or content
            ' check happens before sending.
            Dim results() As Object = Me.Invoke("SaveLocationPrivateNotes", New Object() {strAccessCode, intLocationID, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 here is strMessage, since a Sub reply has no return slot ahead of the ByRef
            ' values.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors SaveLocationPrivateNotes with every argument ByVal; the reply is read by
        ''' EndSaveLocationPrivateNotes.
        ''' </summary>
        Public Function BeginSaveLocationPrivateNotes(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strPrivateNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveLocationPrivateNotes", New Object() {strAccessCode, intLocationID, strPrivateNotes, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives back only the message, from slot 0, as in the blocking form.
        ''' </summary>
        Public Sub EndSaveLocationPrivateNotes(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a table for the given strRTI, which is passed through unchanged as the query
        ''' input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelGetAllRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelGetAllRTIs(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values in declaration order, with strMessage third after strRTI.
            Dim results() As Object = Me.Invoke("MasterLabelGetAllRTIs", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUserName})
            ' Message at 1 because the table takes slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six values as the blocking form, sent without waiting for the reply.
        ''' </summary>
        Public Function BeginMasterLabelGetAllRTIs(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelGetAllRTIs", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginMasterLabelGetAllRTIs; any fault from the call
        ''' is raised here.
        ''' </summary>
        Public Function EndMasterLabelGetAllRTIs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Every id and the quantity are Long here, unlike the Integer ids in several other
        ''' operations; the declared type decides how each value is serialized, so a change must
        ''' match the operation's definition on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipASNWithMethod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ShipASNWithMethod(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngMethodID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Thirteen values; strMessage is tenth, between lngMethodID and strModuleName, so
            ' reordering the parameter list without reordering this array would shift every value
            ' after it.
            Dim results() As Object = Me.Invoke("ShipASNWithMethod", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, lngMethodID, strMessage, strModuleName, strPageName, strUserName})
            ' Sub reply, so strMessage is read from slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' All thirteen operation arguments become ByVal inputs; the message comes back only
        ''' through EndShipASNWithMethod.
        ''' </summary>
        Public Function BeginShipASNWithMethod(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngMethodID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipASNWithMethod", New Object() {strAccessCode, lngToLocationID, strSupplierBOL, strRTI, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, lngMethodID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0, matching the blocking form's layout.
        ''' </summary>
        Public Sub EndShipASNWithMethod(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged grid query: intStartRec and intEndRec choose the record window, the dates travel
        ''' as strings in whatever format the caller builds, and filterDynamic, sortcolumn and
        ''' sortdir are sent as free text. intTotalRecCount returns the count the server reports,
        ''' separate from the rows in the returned table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemMonitorGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemMonitorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is sent to the server too, not only
            ' read back.
            Dim results() As Object = Me.Invoke("SystemMonitorGridView", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef outputs follow the table in declaration order, count at 1 and message at
            ' 2; a reply of {table, 250, "OK"} sets intTotalRecCount to 250 and strMessage to
            ' "OK". A missing count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The page of rows is returned after both outputs have been written to the caller's
            ' variables.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Count and message are plain inputs here; their server values reach the caller only
        ''' through EndSystemMonitorGridView.
        ''' </summary>
        Public Function BeginSystemMonitorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SystemMonitorGridView", New Object() {strAccessCode, intStartRec, intEndRec, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the count and message as ByRef parameters so the async path yields the same three
        ''' results as the blocking form.
        ''' </summary>
        Public Function EndSystemMonitorGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slots as the blocking form: table 0, count 1, message 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same paging and sorting shape as SystemMonitorGridView, narrowed by longSystemMonitorId,
        ''' which is sent fourth, right after the record window.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemMonitorLogsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemMonitorLogsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal longSystemMonitorId As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fourteen values; the extra id shifts the inputs after it but not the reply slots,
            ' because only the return value and ByRef parameters appear in the reply.
            Dim results() As Object = Me.Invoke("SystemMonitorLogsGridView", New Object() {strAccessCode, intStartRec, intEndRec, longSystemMonitorId, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at 1 and message at 2, exactly as in SystemMonitorGridView, so the unpacking
            ' stays identical.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start of the same fourteen-value call; count and message are sent as given and
        ''' come back through EndSystemMonitorLogsGridView.
        ''' </summary>
        Public Function BeginSystemMonitorLogsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal longSystemMonitorId As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SystemMonitorLogsGridView", New Object() {strAccessCode, intStartRec, intEndRec, longSystemMonitorId, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks table, count and message from slots 0, 1 and 2 of the finished call.
        ''' </summary>
        Public Function EndSystemMonitorLogsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a table for one shipment identified by intShipmentId, sent as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentsPreferredCarriers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentsPreferredCarriers(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values, with strMessage third after the shipment id.
            Dim results() As Object = Me.Invoke("ShipmentsPreferredCarriers", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName})
            ' Message at 1 because the table takes slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same six values without waiting; the table and message come from
        ''' EndShipmentsPreferredCarriers.
        ''' </summary>
        Public Function BeginShipmentsPreferredCarriers(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentsPreferredCarriers", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot layout matches the blocking form: table at 0, message at 1.
        ''' </summary>
        Public Function EndShipmentsPreferredCarriers(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strTransactionIds is one string, so any list format inside it is left to the server to
        ''' interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTransactionImages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionImages(ByVal strAccessCode As String, ByVal strTransactionIds As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values in declaration order, with the id string second.
            Dim results() As Object = Me.Invoke("GetTransactionImages", New Object() {strAccessCode, strTransactionIds, strMessage, strModuleName, strPageName, strUserName})
            ' Message at 1 after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start with the same six values; results are collected by EndGetTransactionImages.
        ''' </summary>
        Public Function BeginGetTransactionImages(ByVal strAccessCode As String, ByVal strTransactionIds As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransactionImages", New Object() {strAccessCode, strTransactionIds, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 and the message from slot 1 of the finished call.
        ''' </summary>
        Public Function EndGetTransactionImages(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns no value but two outputs, the transaction id and the message; the id can be
        ''' passed on to SaveTransactionImage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithCommentNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithCommentNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strNotes As String, ByRef intTransactionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' intTransactionID is ByRef, so the caller's current value is sent along with the flag
            ' data.
            Dim results() As Object = Me.Invoke("FlagWithCommentNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strNotes, intTransactionID, strMessage, strModuleName, strPageName, strUsername})
            ' In a Sub, the first ByRef parameter takes slot 0; if the reply holds no id, CType of
            ' Nothing yields 0, which a caller should not treat as a real transaction.
            intTransactionID = CType(results(0),Integer)
            ' The message follows the id at slot 1.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The id and message become plain inputs; their results come only from
        ''' EndFlagWithCommentNS.
        ''' </summary>
        Public Function BeginFlagWithCommentNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strNotes As String, ByVal intTransactionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithCommentNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strNotes, intTransactionID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the id from slot 0 and the message from slot 1, the same positions as the blocking
        ''' form.
        ''' </summary>
        Public Sub EndFlagWithCommentNS(ByVal asyncResult As System.IAsyncResult, ByRef intTransactionID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTransactionID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intTransactionID is declared Long here, while FlagWithCommentNS returns it as Integer;
        ''' passing that Integer widens implicitly. The call sends only the file name and path
        ''' strings, with no file content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveTransactionImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveTransactionImage(ByVal strAccessCode As String, ByVal intTransactionID As Long, ByVal strFileName As String, ByVal strFilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eight values; strMessage is fifth, after the two file strings.
            Dim results() As Object = Me.Invoke("SaveTransactionImage", New Object() {strAccessCode, intTransactionID, strFileName, strFilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUsername})
            ' Sub reply, so the message is in slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start with the same eight values; the message comes back through
        ''' EndSaveTransactionImage.
        ''' </summary>
        Public Function BeginSaveTransactionImage(ByVal strAccessCode As String, ByVal intTransactionID As Long, ByVal strFileName As String, ByVal strFilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveTransactionImage", New Object() {strAccessCode, intTransactionID, strFileName, strFilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads only the message, from slot 0 of the finished call.
        ''' </summary>
        Public Sub EndSaveTransactionImage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The whole SystemAuditModel is serialized as the single argument, and the object
        ''' deserialized from the reply replaces the caller's reference; the original object is not
        ''' updated in place, so other references to it keep the old values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateSystemMonitor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateSystemMonitor(ByRef objSystemAuditModel As SystemAuditModel)
            ' A one-element array, because the model is the operation's only parameter.
            Dim results() As Object = Me.Invoke("CreateSystemMonitor", New Object() {objSystemAuditModel})
            ' Slot 0 holds the returned model, since a Sub has no return slot ahead of it.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The model is ByVal here; the server's version is obtained only by passing a variable to
        ''' EndCreateSystemMonitor.
        ''' </summary>
        Public Function BeginCreateSystemMonitor(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreateSystemMonitor", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns the server's model to the ByRef argument, as the blocking form does.
        ''' </summary>
        Public Sub EndCreateSystemMonitor(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Chart query over a month range given as four separate integers, with no check here that
        ''' the start comes before the end; intOnOffOption and intMileStoneType are sent as given
        ''' and the five Boolean flags travel as literal true or false values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DBOSuppliersR12CyclesChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBOSuppliersR12CyclesChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Seventeen values; strMessage is fourteenth, after the last flag, so the flag order
            ' must match the declaration exactly.
            Dim results() As Object = Me.Invoke("DBOSuppliersR12CyclesChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername})
            ' Message at 1 because the chart table takes slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' All seventeen operation arguments become ByVal inputs for the async start; results come
        ''' from EndDBOSuppliersR12CyclesChart.
        ''' </summary>
        Public Function BeginDBOSuppliersR12CyclesChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DBOSuppliersR12CyclesChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 and sets the message from slot 1.
        ''' </summary>
        Public Function EndDBOSuppliersR12CyclesChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same parameter list as DBOSuppliersR12CyclesChart and differs only in
        ''' operation name and SOAP action, so the same set of values can be sent to either chart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DBOSuppliersHistoricalDemandChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBOSuppliersHistoricalDemandChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The array order matches DBOSuppliersR12CyclesChart value for value, so one list of
            ' arguments serves both calls.
            Dim results() As Object = Me.Invoke("DBOSuppliersHistoricalDemandChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername})
            ' Message at 1, after the returned chart table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace

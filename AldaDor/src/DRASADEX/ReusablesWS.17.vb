' Client proxy methods for a SOAP web service, one group per remote operation: a blocking method
' that calls Invoke and a Begin/End pair that calls BeginInvoke and EndInvoke. Each method packs
' its arguments into an object array in declared order. The SoapHttpClientProtocol base serializes
' that array into a wrapped, literal document request named by the operation string. The reply
' comes back as an object array: slot 0 holds the return value, followed by each ByRef value in
' declaration order, and each method unpacks it with CType. A Begin call needs a matching End call
' on the same IAsyncResult to collect results or surface errors, and all calls share the base
' class's URL, timeout and credential settings.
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
        Public Overloads Function BeginRules_ModuleGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once without waiting for the reply. Here intTotalRec and strMessage are
            ' ByVal, so they only go out in the request; their reply values are read in
            ' EndRules_ModuleGridView. The name string selects the operation's SOAP metadata, so
            ' it must match the operation exactly. The callback runs when the reply arrives, and
            ' asyncState travels back on the IAsyncResult.
            Return Me.BeginInvoke("Rules_ModuleGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRules_ModuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits if the reply has not yet arrived and rethrows any SOAP fault or
            ' transport error from the call. The asyncResult must come from
            ' BeginRules_ModuleGridView, because the slot layout read below belongs to that
            ' operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the first ByRef value, the total count. If the reply carries 250, the
            ' caller's variable becomes 250. CType turns a Nothing slot into 0.
            intTotalRec = CType(results(1),Integer)
            ' Slot 2 is the second ByRef value, the message. CType leaves Nothing as Nothing.
            strMessage = CType(results(2),String)
            ' Slot 0 is the operation's return value. If the service sent no table, CType passes
            ' Nothing through, so callers must test for it before binding.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_UserGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_UserGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Blocks until the service answers. The ByRef intTotalRec and strMessage are sent with
            ' whatever the caller currently holds, then overwritten from the reply. Invoke maps
            ' array items to the operation's parameters by position, so reordering this array
            ' would send values under the wrong names. No range or sort checks happen on this
            ' side: intStartRec, intEndRec, sortcolumn and sortdir reach the service exactly as
            ' given.
            Dim results() As Object = Me.Invoke("Rules_UserGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' Runs only after Invoke returns normally. If Invoke throws on a fault, both ByRef
            ' arguments keep the values the caller passed in.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned after the ByRef copies, so the caller gets count, message and
            ' rows from the same reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Function BeginRules_UserGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same 12-value request as Rules_UserGridView, but without blocking. The count and
            ' message are ByVal here, so any value the caller passes is only sent; the updated
            ' values arrive through EndRules_UserGridView.
            Return Me.BeginInvoke("Rules_UserGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRules_UserGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' This must be called once per BeginRules_UserGridView to get the table. Its ByRef
            ' parameters stand in for the ones the Begin call could not fill.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the blocking call: slot 1 holds the count and slot 2 holds the
            ' message, because they are the first and second ByRef parameters of the operation.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_LocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_LocationGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request shape and reply layout as the user grid call, with only the operation
            ' name changed. Because the name string is how Invoke finds the SOAP action and
            ' parameter metadata, a typo would fail at run time, not at compile time.
            Dim results() As Object = Me.Invoke("Rules_LocationGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a reply array of {table, 40, "OK"} sets the count to 40 and the message
            ' to "OK" before the table is returned.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Function BeginRules_LocationGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the location grid call in the background. Pair it with
            ' EndRules_LocationGridView, which unpacks the count and message that this ByVal
            ' signature cannot return.
            Return Me.BeginInvoke("Rules_LocationGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRules_LocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke also raises here any exception thrown during the background call, so error
            ' handling belongs around this call, not around the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_DeviceGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rules_DeviceGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRec As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same 12-value positional request as the other grid calls. The result table, count
            ' and message are unpacked the same way, so swapping this operation name for another
            ' grid operation changes the data source but not the unpacking.
            Dim results() As Object = Me.Invoke("Rules_DeviceGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1, the first ByRef value of the reply, is the total count.
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Function BeginRules_DeviceGridView(ByVal strAccessCode As String, ByVal lngRuleID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRec As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the device grid call. The count and message passed here are
            ' request values only.
            Return Me.BeginInvoke("Rules_DeviceGridView", New Object() {strAccessCode, lngRuleID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRec, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndRules_DeviceGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRec As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Reads the reply of BeginRules_DeviceGridView. The IAsyncResult from any other Begin
            ' method would have a different slot layout, and the casts below could fail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRec = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Slot 0 holds the returned table; it is Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_UserSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_UserSave(ByVal strAccessCode As String, ByVal lngWaveRuleUserID As Long, ByVal lngRuleID As Long, ByVal lngUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' A Sub, so the operation has no return value and the reply array starts directly with
            ' the ByRef values. Here that is only strMessage, in slot 0. Eight values are sent in
            ' declared order, and the three Long IDs must keep their positions because the service
            ' tells them apart only by position.
            Dim results() As Object = Me.Invoke("Rules_UserSave", New Object() {strAccessCode, lngWaveRuleUserID, lngRuleID, lngUserID, strMessage, strModuleName, strPageName, strUsername})
            ' Reads slot 0, not slot 2 as the grid calls do, because there is no return value
            ' ahead of the message. Copying the grid calls' index would read past the end of a
            ' one-item array and throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Overloads Function BeginRules_UserSave(ByVal strAccessCode As String, ByVal lngWaveRuleUserID As Long, ByVal lngRuleID As Long, ByVal lngUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same eight values without blocking. The message value sent here is only
            ' part of the request; the reply's message comes from EndRules_UserSave.
            Return Me.BeginInvoke("Rules_UserSave", New Object() {strAccessCode, lngWaveRuleUserID, lngRuleID, lngUserID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRules_UserSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for and collects the save reply. Any fault raised during the call is rethrown
            ' here, not from BeginRules_UserSave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The whole reply is the one ByRef value, so slot 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_UserDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_UserDelete(ByVal strAccessCode As String, ByVal lngWaveRulesUserID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Sends six values: the access code, the single ID to remove, the current message,
            ' then the module, page and user name strings. The reply holds only the updated
            ' message, because the operation returns nothing else.
            Dim results() As Object = Me.Invoke("Rules_UserDelete", New Object() {strAccessCode, lngWaveRulesUserID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is strMessage, since a Sub has no return slot. If Invoke throws, the caller's
            ' message is left unchanged.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Overloads Function BeginRules_UserDelete(ByVal strAccessCode As String, ByVal lngWaveRulesUserID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background version of the delete. Pair it with EndRules_UserDelete to learn the
            ' outcome, because this method returns only the IAsyncResult.
            Return Me.BeginInvoke("Rules_UserDelete", New Object() {strAccessCode, lngWaveRulesUserID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRules_UserDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Collecting the reply is the only point where a failed delete shows up as an
            ' exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_LocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_LocationSave(ByVal strAccessCode As String, ByVal lngWaveRuleLocationID As Long, ByVal lngRuleID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same eight-value layout as Rules_UserSave, with a location ID in place of the user
            ' ID. The row ID comes first and the rule ID second, and the service reads them by
            ' position.
            Dim results() As Object = Me.Invoke("Rules_LocationSave", New Object() {strAccessCode, lngWaveRuleLocationID, lngRuleID, lngLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Reads the message from slot 0, because the operation returns nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Overloads Function BeginRules_LocationSave(ByVal strAccessCode As String, ByVal lngWaveRuleLocationID As Long, ByVal lngRuleID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the location save in the background; the message argument here is only a
            ' request value.
            Return Me.BeginInvoke("Rules_LocationSave", New Object() {strAccessCode, lngWaveRuleLocationID, lngRuleID, lngLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRules_LocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the location save reply arrives if it is not already in, then unpacks
            ' it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_LocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_LocationDelete(ByVal strAccessCode As String, ByVal lngWaveRulesLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six values in the same order as the user delete. Only the ID's meaning differs, and
            ' the service gets it by position.
            Dim results() As Object = Me.Invoke("Rules_LocationDelete", New Object() {strAccessCode, lngWaveRulesLocationID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is the message for this void operation.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Overloads Function BeginRules_LocationDelete(ByVal strAccessCode As String, ByVal lngWaveRulesLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking location delete. The outcome message is available only through
            ' EndRules_LocationDelete.
            Return Me.BeginInvoke("Rules_LocationDelete", New Object() {strAccessCode, lngWaveRulesLocationID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRules_LocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Any exception from the background call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_DeviceSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_DeviceSave(ByVal strAccessCode As String, ByVal lngWaveRuleDeviceID As Long, ByVal lngRuleID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same eight-value save layout, with a device ID in the fourth position. The reply
            ' again carries only the message.
            Dim results() As Object = Me.Invoke("Rules_DeviceSave", New Object() {strAccessCode, lngWaveRuleDeviceID, lngRuleID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return slot, so the message is at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Overloads Function BeginRules_DeviceSave(ByVal strAccessCode As String, ByVal lngWaveRuleDeviceID As Long, ByVal lngRuleID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the device save without waiting. Results and errors come from
            ' EndRules_DeviceSave.
            Return Me.BeginInvoke("Rules_DeviceSave", New Object() {strAccessCode, lngWaveRuleDeviceID, lngRuleID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRules_DeviceSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginRules_DeviceSave so the single-slot layout
            ' applies.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rules_DeviceDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Rules_DeviceDelete(ByVal strAccessCode As String, ByVal lngWaveRulesDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Six-value delete request for a device row. Nothing is returned beyond the updated
            ' message.
            Dim results() As Object = Me.Invoke("Rules_DeviceDelete", New Object() {strAccessCode, lngWaveRulesDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' Reads the only reply slot, slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Overloads Function BeginRules_DeviceDelete(ByVal strAccessCode As String, ByVal lngWaveRulesDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background device delete; pair it with EndRules_DeviceDelete.
            Return Me.BeginInvoke("Rules_DeviceDelete", New Object() {strAccessCode, lngWaveRulesDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRules_DeviceDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the reply and rethrows any fault from the delete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reports_LossSummaryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_LossSummaryGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends 16 values. The five ID-list arguments are plain strings, passed through
            ' without parsing or validation, so their format is whatever the service expects. They
            ' come before the range and sort arguments, and that order must hold because Invoke
            ' maps values by position.
            Dim results() As Object = Me.Invoke("Reports_LossSummaryGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout matches the grid calls: slot 0 is the table, slot 1 the first ByRef
            ' value (the total count), slot 2 the message. Here the count's ByRef parameter is
            ' named intTotalRecCount.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returns the summary table, or Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Function BeginReports_LossSummaryGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the summary report. The count and message passed here go only
            ' into the request.
            Return Me.BeginInvoke("Reports_LossSummaryGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndReports_LossSummaryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the summary report reply in the same three-slot layout as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reports_LossDetailGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reports_LossDetailGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends 17 values. The extra lngLocationID sits after the five ID-list strings and
            ' before intStartRec, and moving it would shift every later value onto the wrong
            ' parameter. The ByRef count and message are still the first and second ByRef values,
            ' so the reply slots keep the same indices as the summary call.
            Dim results() As Object = Me.Invoke("Reports_LossDetailGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With a reply of {table, 12, ""}, the count becomes 12 and the message an empty
            ' string.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Function BeginReports_LossDetailGridView(ByVal strAccessCode As String, ByVal strLocationIDs As String, ByVal strSKUIDs As String, ByVal strOwnerIDs As String, ByVal strSubOwnerIDs As String, ByVal strSKUCategoryIDs As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background form with the same 17-value order as Reports_LossDetailGridView.
            Return Me.BeginInvoke("Reports_LossDetailGridView", New Object() {strAccessCode, strLocationIDs, strSKUIDs, strOwnerIDs, strSubOwnerIDs, strSKUCategoryIDs, lngLocationID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndReports_LossDetailGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the detail report reply; the IAsyncResult must come from
            ' BeginReports_LossDetailGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CMCStatsDuration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CMCStatsDuration(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends five values. The only ByRef parameter is strMessage, so the reply array holds
            ' two items: the table, then the message.
            Dim results() As Object = Me.Invoke("CMCStatsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 here, not slot 2, because there is no count parameter before the message.
            ' Reading slot 2 would go past the end of the two-item reply.
            strMessage = CType(results(1),String)
            ' Returns the table from slot 0; CType passes Nothing through if the service sent
            ' none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Function BeginCMCStatsDuration(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call in the background; the message passed here is only a request value.
            Return Me.BeginInvoke("CMCStatsDuration", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndCMCStatsDuration(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply and rethrows any error from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With only one ByRef parameter, the message is at slot 1, as in the blocking method.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
